''' <summary>
''' The declaration screen (frmModello) behind the licence check, opened as frmGestioneModello opens
''' it and driven through its ribbon buttons.
''' </summary>
Public Class ModelloTest

    ''' <summary>The forms open on this thread.</summary>
    Private Shared Function Finestre() As List(Of Windows.Forms.Form)
        ' The open forms are copied into a list, so a caller can close forms while it loops over
        ' the result without changing the collection it is walking.
        Return Windows.Forms.Application.OpenForms.Cast(Of Windows.Forms.Form).ToList()
    End Function

    ''' <summary>Runs Comando, which opens frmCU modally; Azione runs inside the dialog, then frmCU is closed.</summary>
    Private Shared Sub ConFrmCU(ByVal Comando As Action, ByVal Azione As Action)
        ' While the scope is open, each other window that appears is passed to this callback. Any
        ' window that is not frmCU is ignored. For frmCU, Azione runs while the dialog is still
        ' up, and the Close lets the modal call inside Comando return; without it Comando would
        ' block.
        Using New RispostaMessaggi With {.AltraFinestra = Sub(Finestra)
                                                              If Not TypeOf Finestra Is frmCU Then Exit Sub
                                                              Azione()
                                                              Finestra.Close()
                                                          End Sub}
            ' Returns only after the callback above has closed frmCU.
            Comando()
        End Using
    End Sub

    ''' <summary>Opens declaration ID as frmGestioneModello does, on the program's default instance.</summary>
    Private Shared Function ApriModello(ByVal ID As Long) As frmModello
        ' The My.Forms default instance is the same object frmCU and frmGestioneModello refer to.
        ' Once it is disposed, the next access builds a fresh one, which is how tests reopen the
        ' screen after it closes.
        Dim Modello As frmModello = CU2026.My.MyProject.Forms.frmModello
        ' CreaColonne runs before RichiamaModelloEsistente, the same order ApriModello uses in
        ' RecipienteTest. An ID of 0 gives a new declaration with lblID "0", which becomes "1" on
        ' its first save.
        Modello.CreaColonne("0", 0)
        Modello.RichiamaModelloEsistente(ID)
        Modello.Show()
        ' Lets the form's load, shown and timer messages run before the test touches it.
        Attendi(100)
        Return Modello
    End Function

    ''' <summary>Closes every form left open, answering No to the save prompt.</summary>
    Private Shared Sub ChiudiTutto()
        ' Clears the two run flags in the program's registry settings, so the next test does not
        ' start with a leftover "Si" or error flag.
        SaveSetting("CU2026", "Run", "CUAperta", "")
        SaveSetting("CU2026", "Run", "ChiudiXErrore", "")
        Using RispostaMessaggi.Proseguendo(MsgBoxResult.No)
            ' Two passes are made because closing a form can bring back another: closing
            ' frmModello leaves frmGestioneModello visible, as asserted in the first test, and
            ' only the second pass sees and closes it.
            For Volta As Integer = 1 To 2
                For Each Finestra In Finestre()
                    ' A form in the snapshot may already be disposed, closed earlier in the pass
                    ' or together with another form.
                    If Not Finestra.IsDisposed Then Finestra.Close()
                Next
            Next
        End Using
    End Sub

    ''' <summary>A recipient as frmCU adds it: Dato and the section variables, then AggiungiRiga.</summary>
    Private Shared Sub AggiungiPercipiente(ByVal Modello As frmModello, ByVal CF As String, ByVal Cognome As String, ByVal G As Boolean, ByVal H As Boolean, ByVal L As Boolean)
        ' Clears Dato and the section variables first, so values from the previous recipient do
        ' not carry into this one.
        Modello.SvuotaDati(True, True, True, True)
        Dato(1) = CF
        Dato(2) = Cognome
        Dato(3) = "MARIO"
        ' Dato(22), (23) and (35) take the three section flags as Booleans, and 26, 27 and 36 take
        ' the same flags as 1 or 0.
        Dato(22) = G
        Dato(23) = H
        Dato(35) = L
        Dato(26) = If(G, 1, 0)
        Dato(27) = If(H, 1, 0)
        Dato(36) = If(L, 1, 0)
        Dato(28) = "0"
        Dato(38) = True
        ' Fixed amounts that later assertions read back: 30000.5 in G1.DB001001 and 2000 in
        ' H.AU001004.
        DB001001 = 30000.5D
        AU001006 = "1"
        AU001004 = 2000D
        LB001001 = 1500D
        ' The 1/0 flags are passed in the order H, G, L, which differs from this method's
        ' parameter order. With False and 0 the row is appended; ModificaRigoDalMenuEDalDoppioClic
        ' passes True and 2 to rewrite progressive 2 instead.
        Modello.AggiungiRiga(False, If(H, 1, 0), If(G, 1, 0), If(L, 1, 0), False, 0)
    End Sub

    ''' <summary>
    ''' A new archive with declaration 1 saved from the screen, left open: ROSSI (progressive 1)
    ''' with modules G, H and L, BIANCHI (2) with H only.
    ''' </summary>
    Private Shared Function ModelloSalvato() As frmModello
        ' Each call creates a new archive, so the first save always gets ID 1.
        ApriProgramma()
        Dim Modello = ApriModello(0)
        Modello.txtDATAFIRMA.Text = "15/02/2026"
        AggiungiPercipiente(Modello, "RSSMRA80A01H501U", "ROSSI", True, True, True)
        AggiungiPercipiente(Modello, "BNCLCU85M41D612X", "BIANCHI", False, True, False)
        Using Messaggi = RispostaMessaggi.Proseguendo(MsgBoxResult.No)
            Modello.BarButtonItemSalva.PerformClick()
            ' No messages at all means a declaration filled like this passes every check on
            ' saving.
            Assert.Empty(Messaggi.Titoli)
        End Using
        Assert.Equal("1", Modello.lblID.Text)
        Return Modello
    End Function

    Private Shared Function Conta(ByVal Tabella As String) As Integer
        ' Tabella is pasted into the SQL text, so callers can pass "D WHERE CF = '...'" to count
        ' with a condition.
        Return CInt(Base.Execute("SELECT COUNT(*) AS N FROM " & Tabella).Fields("N").Value)
    End Function

    ''' <summary>The rows of the grid as drawn (the DataGridView inside the grid stand-in).</summary>
    Private Shared Function Griglia(ByVal Modello As frmModello) As Windows.Forms.DataGridView
        ' The cast fails if the first child control of GridControlPercipienti is not a
        ' DataGridView.
        Return CType(Modello.GridControlPercipienti.Controls(0), Windows.Forms.DataGridView)
    End Function

    Private Shared Sub Seleziona(ByVal Modello As frmModello, ByVal Riga As Integer)
        ' The selection is cleared first, so the row and menu commands act only on Riga.
        Griglia(Modello).ClearSelection()
        Griglia(Modello).Rows(Riga).Selected = True
    End Sub

    <Fact>
    Public Sub SalvaChiudiERichiamaConPercipientiEModuli()
        ApriProgramma()
        Try
            Dim Modello = ApriModello(0)
            Using Messaggi = RispostaMessaggi.Proseguendo(MsgBoxResult.Yes)
                Modello.txtDATAFIRMA.Text = "15/02/2026"
                ' Using the company's own CF from lblCF avoids the CT error that
                ' ControllaDatiRifiutaFrontespizioECTErrati provokes with a different code. After
                ' reloading, lblCT shows "X".
                Modello.txtCTCF.Text = Modello.lblCF.Text
                Modello.txtCELLULARE.Text = "3331234567"
                AggiungiPercipiente(Modello, "RSSMRA80A01H501U", "ROSSI", True, True, True)
                AggiungiPercipiente(Modello, "BNCLCU85M41D612X", "BIANCHI", False, True, False)
                Modello.BarButtonItemSalva.PerformClick()
                ' The first save raises no prompt, so Messaggi still holds no title here; the
                ' single title asserted below comes from leaving the screen.
                Assert.Equal("1", Modello.lblID.Text)
                ' A change after the save is saved on leaving, answering Yes to "Salvo le modifiche?".
                AggiungiPercipiente(Modello, "VRDGPP70A01H501X", "VERDI", False, False, True)
                Modello.BarButtonItemCambiaModello.PerformClick()
                Assert.Equal({"Certificazione Unica 2026"}, Messaggi.Titoli)
            End Using
            Assert.True(Modello.IsDisposed)
            Assert.True(CU2026.My.MyProject.Forms.frmGestioneModello.Visible)

            ' The old instance is disposed, so this is a fresh form that reads everything back
            ' from the archive.
            Modello = ApriModello(1)
            Assert.Equal("ALFA SRL", Modello.lblDenominazione.Text)
            Assert.Equal("15/02/2026", Modello.txtDATAFIRMA.Text)
            ' chkFIRMA is ticked even though the test never touched it: a new declaration starts
            ' ticked, as ControllaDatiRifiutaFrontespizioECTErrati also relies on.
            Assert.True(Modello.chkFIRMA.Checked)
            Assert.False(Modello.chkFIRMASOSTITUTO.Checked)
            Assert.Equal("3331234567", Modello.txtCELLULARE.Text)
            Assert.Equal("X", Modello.lblCT.Text)
            ' Counts traced from the three recipients: G only ROSSI (1), H ROSSI and BIANCHI (2),
            ' L ROSSI and VERDI (2).
            Assert.Equal({"1", "2", "2"}, {Modello.lblNG.Text, Modello.lblNH.Text, Modello.lblNL.Text})
            Assert.Equal(3, Griglia(Modello).Rows.Count)
            Dim D = Modello.dsD.Tables("D")
            Assert.Equal({"ROSSI", "BIANCHI", "VERDI"}, D.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("COGNOME"))))
            Assert.Equal({True, True, True}, D.Rows.Cast(Of DataRow).Select(Function(r) CBool(r("FLAGCONFERMA"))))
            Assert.Equal(30000.5D, Modello.dsG1.Tables("G1").Rows(0)("DB001001"))
            ' Each of G2 to G4 has a row for ROSSI, although only G1's DB001001 was given a value.
            Assert.Equal({1, 1, 1}, {Modello.dsG2.Tables("G2").Rows.Count, Modello.dsG3.Tables("G3").Rows.Count, Modello.dsG4.Tables("G4").Rows.Count})
            ' Progressives follow the order in which recipients were added, so VERDI is 3. Only
            ' ROSSI and VERDI have L, giving 1 and 3.
            Assert.Equal({1L, 2L}, Modello.dsH.Tables("H").Rows.Cast(Of DataRow).Select(Function(r) CLng(r("PROGRESSIVO"))))
            Assert.Equal(2000D, Modello.dsH.Tables("H").Rows(0)("AU001004"))
            Assert.Equal({1L, 3L}, Modello.dsL.Tables("L").Rows.Cast(Of DataRow).Select(Function(r) CLng(r("PROGRESSIVO"))))
        Finally
            ChiudiTutto()
        End Try
    End Sub

    <Fact>
    Public Sub EliminaModelloCancellaOgniTabella()
        Try
            Dim Modello = ModelloSalvato()
            Using Messaggi = RispostaMessaggi.Proseguendo(MsgBoxResult.Yes)
                ' One confirmation, answered Yes, removes the declaration. The loop below checks
                ' that no table keeps a row of it.
                Modello.BarButtonItemElimina.PerformClick()
                Assert.Equal({"Certificazione Unica 2026"}, Messaggi.Titoli)
            End Using
            For Each Tabella In {"AB_FRONTESPIZIO", "CT", "D", "G1", "G2", "G3", "G4", "H", "L"}
                Assert.Equal(0, Conta(Tabella))
            Next
            Assert.True(Modello.IsDisposed)
            Assert.True(CU2026.My.MyProject.Forms.frmGestioneModello.Visible)
        Finally
            ChiudiTutto()
        End Try
    End Sub

    <Fact>
    Public Sub NuovoRigoDaFrmCUEdEliminato()
        Try
            Dim Modello = ModelloSalvato()
            ' Row commands are used with the recipients' page selected, as the user would have it.
            Modello.tabModello.SelectedPage = Modello.UiTabPageD
            Dim Aperta As String = ""
            ' frmCU answered as its OK does: the recipient goes to the model, then it closes.
            ConFrmCU(Sub() Modello.BarButtonItemRigoIns.PerformClick(),
                     Sub()
                         ' Read while frmCU is still open, the flag is "Si"; after it closes, the
                         ' flag is cleared again.
                         Aperta = GetSetting("CU2026", "Run", "CUAperta", "")
                         AggiungiPercipiente(Modello, "VRDGPP70A01H501X", "VERDI", False, False, True)
                     End Sub)
            Assert.Equal("Si", Aperta)
            Assert.Equal("", GetSetting("CU2026", "Run", "CUAperta", ""))
            ' Adding a recipient arms the autosave timer that
            ' SalvataggioAutomaticoAttendeFrmCUESalvaUnaVolta runs.
            Assert.True(Modello.TimerAutoSalvataggio.Enabled)
            Assert.Equal(3, Griglia(Modello).Rows.Count)
            ' The grid value is a Long, so 3L is compared, not the Integer 3.
            Assert.Equal(3L, Modello.GridViewPercipienti.GetRowCellValue(2, "PROGRESSIVO"))
            Assert.Equal("2", Modello.lblNL.Text)

            Seleziona(Modello, 2)
            Using Messaggi = RispostaMessaggi.Proseguendo(MsgBoxResult.Yes)
                ' VERDI, the only new L recipient, is deleted, so NL drops from 2 to 1 and dsL
                ' keeps only ROSSI's row.
                Modello.BarButtonItemRigoDel.PerformClick()
                Assert.Equal({"Eliminazione percipienti"}, Messaggi.Titoli)
            End Using
            Assert.Equal(2, Griglia(Modello).Rows.Count)
            Assert.Equal("1", Modello.lblNL.Text)
            Assert.Equal(1, Modello.dsL.Tables("L").Rows.Count)
        Finally
            ChiudiTutto()
        End Try
    End Sub

    <Fact>
    Public Sub ModificaRigoDalMenuEDalDoppioClic()
        Try
            Dim Modello = ModelloSalvato()
            Modello.tabModello.SelectedPage = Modello.UiTabPageD
            Seleziona(Modello, 1)
            Dim Caricato As String = ""
            ConFrmCU(Sub() Modello.ToolStripMenuItemModificaRigo.PerformClick(),
                     Sub()
                         ' The menu command loads the selected recipient into Dato before frmCU
                         ' opens, so Dato(2) holds BIANCHI here.
                         Caricato = Dato(2)
                         Dato(3) = "LUCIA"
                         AU001006 = "1"
                         ' True with progressive 2 rewrites BIANCHI in place. The flags 1, 0, 0
                         ' keep only H, as before.
                         Modello.AggiungiRiga(True, 1, 0, 0, False, 2)
                     End Sub)
            Assert.Equal("BIANCHI", Caricato)
            Assert.Equal("LUCIA", Modello.GridViewPercipienti.GetRowCellValue(1, "NOME"))
            ' CurrentRows leaves out deleted rows, so a count of 2 shows BIANCHI's H row was
            ' replaced, not added alongside the old one.
            Assert.Equal(2, Modello.dsH.Tables("H").Select("", "", DataViewRowState.CurrentRows).Length)

            Seleziona(Modello, 0)
            ' OnDoubleClick is protected, so it is invoked through reflection on the grid control,
            ' with ROSSI's row 0 selected.
            ConFrmCU(Sub() GetType(Windows.Forms.Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Modello.GridControlPercipienti, {EventArgs.Empty}),
                     Sub() Caricato = Dato(2))
            Assert.Equal("ROSSI", Caricato)
        Finally
            ChiudiTutto()
        End Try
    End Sub

    <Fact>
    Public Sub RigoEliminatoNonRiscrittoDalSalva()
        Try
            Dim Modello = ModelloSalvato()
            Modello.tabModello.SelectedPage = Modello.UiTabPageD
            Seleziona(Modello, 0)
            ' Answering No to the confirmation leaves both rows in place.
            Using RispostaMessaggi.Proseguendo(MsgBoxResult.No)
                Modello.ToolStripMenuItemEliminaRigo.PerformClick()
            End Using
            Assert.Equal(2, Griglia(Modello).Rows.Count)
            Using RispostaMessaggi.Proseguendo(MsgBoxResult.Yes)
                Modello.ToolStripMenuItemEliminaRigo.PerformClick()
                Modello.BarButtonItemSalva.PerformClick()
            End Using
            ' Only ROSSI was deleted. BIANCHI keeps progressive 2 in H, so the archive does not
            ' renumber progressives on delete.
            Assert.Equal(1, Conta("D WHERE CF = 'BNCLCU85M41D612X'"))
            Assert.Equal(1, Conta("D"))
            Assert.Equal(1, Conta("H WHERE PROGRESSIVO = 2"))
            For Each Tabella In {"G1", "G2", "G3", "G4", "L", "H WHERE PROGRESSIVO = 1"}
                Assert.Equal(0, Conta(Tabella))
            Next
            ' The frontispiece counters are rewritten from what is left: no G and no L recipient,
            ' one H.
            Assert.Equal(1, Conta("AB_FRONTESPIZIO WHERE NG = 0 AND NH = 1 AND NL = 0"))
        Finally
            ChiudiTutto()
        End Try
    End Sub

    <Fact>
    Public Sub CancellaElencoPercipienti()
        Try
            Dim Modello = ModelloSalvato()
            Modello.tabModello.SelectedPage = Modello.UiTabPageD
            Using RispostaMessaggi.Proseguendo(MsgBoxResult.Yes)
                Modello.BarButtonItemCancellaElenco.PerformClick()
                Assert.Equal(0, Griglia(Modello).Rows.Count)
                Assert.Equal({"0", "0", "0"}, {Modello.lblNG.Text, Modello.lblNH.Text, Modello.lblNL.Text})
                ' Saving an empty list deletes every section row, while the frontispiece row
                ' stays, as the count of 1 below shows.
                Modello.BarButtonItemSalva.PerformClick()
            End Using
            For Each Tabella In {"D", "G1", "G2", "G3", "G4", "H", "L"}
                Assert.Equal(0, Conta(Tabella))
            Next
            Assert.Equal(1, Conta("AB_FRONTESPIZIO"))
        Finally
            ChiudiTutto()
        End Try
    End Sub

    <Fact>
    Public Sub SelezionaTuttiDaEntrambiIPulsanti()
        Try
            Dim Modello = ModelloSalvato()
            For Each Pulsante In {Modello.BarButtonItemSelectAll, Modello.BarButtonItemSelectAll2}
                ' Each button is started from another page with nothing selected, so the
                ' assertions show that the button switches pages and selects.
                Modello.tabModello.SelectedPage = Modello.UiTabPageDati
                Griglia(Modello).ClearSelection()
                Pulsante.PerformClick()
                Assert.Same(Modello.UiTabPageD, Modello.tabModello.SelectedPage)
                ' The result is the indexes of both recipients' rows.
                Assert.Equal({0, 1}, Modello.GridViewPercipienti.GetSelectedRows())
            Next
        Finally
            ChiudiTutto()
        End Try
    End Sub

    <Fact>
    Public Sub PercipienteAnomaloInRosso()
        Try
            Dim Modello = ModelloSalvato()
            ' Flags BIANCHI's row (index 1) in the data table behind the grid.
            Modello.dsD.Tables("D").Rows(1)("DatoAnomalo") = True
            Dim Colori As New Dictionary(Of Integer, String)
            ' The handler keeps the fore colour of the last cell formatted in each row. Only
            ' column 0 is read below, so that is the colour recorded.
            AddHandler Griglia(Modello).CellFormatting, Sub(s, e) Colori(e.RowIndex) = e.CellStyle.ForeColor.Name
            ' Reading a cell's shown value formats it, as drawing the grid does.
            For Riga As Integer = 0 To 1
                Dim Valore = Griglia(Modello).Rows(Riga).Cells(0).FormattedValue
            Next
            Assert.NotEqual("Red", Colori(0))
            Assert.Equal("Red", Colori(1))
        Finally
            ChiudiTutto()
        End Try
    End Sub

    <Fact>
    Public Sub SalvataggioAutomaticoAttendeFrmCUESalvaUnaVolta()
        ApriProgramma()
        Try
            Dim Modello = ApriModello(0)
            AggiungiPercipiente(Modello, "RSSMRA80A01H501U", "ROSSI", False, True, False)
            ' One change is enough to arm the timer.
            Assert.True(Modello.TimerAutoSalvataggio.Enabled)
            ' A minute, shortened.
            Modello.TimerAutoSalvataggio.Interval = 100
            SaveSetting("CU2026", "Run", "CUAperta", "Si")
            ' About four ticks pass while the flag says frmCU is open, and none of them saves.
            Attendi(400)
            Assert.Equal(0, Conta("D"))
            Assert.True(Modello.TimerAutoSalvataggio.Enabled)
            SaveSetting("CU2026", "Run", "CUAperta", "")
            Attendi(400)
            ' Once the flag is cleared, a tick saves the declaration and switches the timer off,
            ' so the later 100 ms ticks do not save the rows again.
            Assert.Equal("1", Modello.lblID.Text)
            Assert.Equal(1, Conta("D"))
            Assert.Equal(1, Conta("H"))
            Assert.False(Modello.TimerAutoSalvataggio.Enabled)
        Finally
            ChiudiTutto()
        End Try
    End Sub

    <Fact>
    Public Sub StampeDelModelloSiFermanoAlControlloDemo()
        ApriProgramma()
        Try
            Dim Modello = ApriModello(0)
            Modello.txtDATAFIRMA.Text = "15/02/2026"
            AggiungiPercipiente(Modello, "RSSMRA80A01H501U", "ROSSI", False, True, False)
            Using Messaggi = RispostaMessaggi.Proseguendo(MsgBoxResult.No)
                ' Saved first, then stopped by VersioneDemo: no print dialog, no folder, no message.
                Modello.BarButtonItemStampaModello.PerformClick()
                Assert.Equal("1", Modello.lblID.Text)
                Assert.Equal(1, Conta("D"))
                ' The single-recipient print also ends with no message inside the scope.
                Modello.BarButtonItemStampaSingoloModello.PerformClick()
                Assert.Empty(Messaggi.Titoli)
            End Using
            Assert.Equal(1, Conta("AB_FRONTESPIZIO"))
            Assert.True(Modello.Enabled)
            ' After either print stops, the form is enabled and its error timer is off, and only
            ' the screen with this caption is left open.
            Assert.False(Modello.TimerErroreiClassi.Enabled)
            Assert.Equal({"Certificazione Unica 2026"}, Finestre().Select(Function(f) f.Text))
        Finally
            ChiudiTutto()
        End Try
    End Sub

    <Fact>
    Public Sub StampaElencoPercipientiInAnteprimaOrizzontale()
        Try
            Dim Modello = ModelloSalvato()
            Modello.BarButtonItemStampaLista.PerformClick()
            ' The list print opens a preview window with this caption.
            Dim Anteprima = Finestre().Single(Function(f) f.Text = "Anteprima di stampa")
            ' The page image sits in the first child of the window's first child; being wider than
            ' tall means the page is in landscape.
            Dim Pagina = CType(Anteprima.Controls(0).Controls(0), Windows.Forms.PictureBox).Image
            Assert.True(Pagina.Width > Pagina.Height)
        Finally
            ChiudiTutto()
        End Try
    End Sub

    <Fact>
    Public Sub ControllaDatiRifiutaFrontespizioECTErrati()
        ApriProgramma()
        Try
            Dim Modello = ApriModello(0)
            Using Messaggi = RispostaMessaggi.Proseguendo(MsgBoxResult.Ok)
                ' A new declaration is ticked as signed: without a date, then with an impossible one.
                Modello.tabModello.SelectedPage = Modello.UiTabPageD
                ' Messages in order: no signature date (the screen moves to the data page), an
                ' impossible date, a CT requester other than the company (the screen moves to the
                ' CT page), and A and B together.
                Modello.BarButtonItemSalva.PerformClick()
                Assert.Same(Modello.UiTabPageDati, Modello.tabModello.SelectedPage)
                Modello.txtDATAFIRMA.Text = "31/02/2026"
                Modello.BarButtonItemSalva.PerformClick()
                Modello.txtDATAFIRMA.Text = "15/02/2026"
                ' CT: a requester other than the company, then sections A and B together.
                Modello.chkFISCONLINE.Checked = True
                Modello.txtCTCF.Text = "RSSMRA80A01H501U"
                Modello.BarButtonItemSalva.PerformClick()
                Assert.Same(Modello.UiTabPageCT, Modello.tabModello.SelectedPage)
                Modello.txtCTCF.Text = Modello.lblCF.Text
                Modello.txtINTCF.Text = "RSSMRA80A01H501U"
                Modello.BarButtonItemSalva.PerformClick()
                ' After four refusals nothing has been written, and the declaration still has no
                ' ID.
                Assert.Equal(4, Messaggi.Titoli.Count)
                Assert.Equal(0, Conta("AB_FRONTESPIZIO"))
                Assert.Equal("0", Modello.lblID.Text)

                Modello.txtINTCF.Text = ""
                ' The count stays at 4, so this save raised no message. It also shows that a
                ' declaration with no recipients can be saved.
                Modello.BarButtonItemSalva.PerformClick()
                Assert.Equal(4, Messaggi.Titoli.Count)
            End Using
            Assert.Equal(1, Conta("AB_FRONTESPIZIO"))
            Assert.Equal(1, Conta("CT WHERE FISCONLINE = 1"))
        Finally
            ChiudiTutto()
        End Try
    End Sub

    <Fact>
    Public Sub FiltroStampaOrdinamentoERaggruppamentiDaD()
        Try
            Dim Modello = ModelloSalvato()
            ' Parameters are passed after the SQL text; only ROSSI gets the value.
            Base.Execute("UPDATE D SET ORDINEINTERNO = ? WHERE PROGRESSIVO = 1", "SEDE")
            Dim Filtro = CU2026.My.MyProject.Forms.frmFitroStampa
            Filtro.Show()
            Filtro.optOrdineCI.Checked = True
            ' The list offers "Tutti" plus the value written above.
            Assert.Equal({"Tutti", "SEDE"}, Filtro.cmbRaggruppamento.Items.Cast(Of Object).Select(Function(v) v.ToString()))
            Filtro.cmbRaggruppamento.EditValue = "SEDE"
            Filtro.OK_Button.PerformClick()
            ' OK disposes the filter, so the next access to the default instance builds a new one.
            Assert.True(Filtro.IsDisposed)
            Assert.Equal({"ORDINEINTERNO", "SEDE"}, {CampoDOrdinamentoStampa, CampoOrdinamentoDaStampare})
            Assert.True(StampaOrdinario)

            Filtro = CU2026.My.MyProject.Forms.frmFitroStampa
            Filtro.Show()
            Filtro.optOrdineCognome.Checked = True
            Filtro.OK_Button.PerformClick()
            ' Ordering by surname leaves the grouping field empty.
            Assert.Equal({"COGNOME", ""}, {CampoDOrdinamentoStampa, CampoOrdinamentoDaStampare})
            Filtro = CU2026.My.MyProject.Forms.frmFitroStampa
            Filtro.Show()
            Filtro.Cancel_Button.PerformClick()
            ' Cancel empties the sort field.
            Assert.Equal("", CampoDOrdinamentoStampa)
        Finally
            ChiudiTutto()
        End Try
    End Sub

    <Fact>
    Public Sub ErroreDellaLibreriaDiStampaRestituisceIlModello()
        Try
            Dim Modello = ModelloSalvato()
            SaveSetting("CU2026", "Run", "ChiudiXErrore", "")
            ' As during a print: the form disabled, the wait form up, the timer on.
            Modello.Enabled = False
            Modello.SplashScreenManagerAttesa.ShowWaitForm()
            Modello.TimerErroreiClassi.Interval = 50
            Modello.TimerErroreiClassi.Enabled = True
            Attendi(200)
            ' With no error raised, the timer ticks but leaves the form disabled.
            Assert.False(Modello.Enabled)
            ' An unknown sort column stops the library on an error, answered No.
            Using RispostaMessaggi.Proseguendo(MsgBoxResult.No)
                ' The library runs on the same thread. Its error prompt is answered No inside the
                ' Using scope, and the call returns before the waits below.
                Call New DllStampaModelloDev.clsStampaModelloOrdinario().IniziaStampa(Archivio.Modelli("Ordinario"), "1", StringaConnessioneDB, "AZ1", 0, "NESSUNA", "")
            End Using
            Attendi(200)
            ' The next ticks give the form back to the user: enabled, wait form hidden, timer off,
            ' and the error flag left empty.
            Assert.True(Modello.Enabled)
            Assert.False(Modello.SplashScreenManagerAttesa.IsSplashFormVisible)
            Assert.False(Modello.TimerErroreiClassi.Enabled)
            Assert.Equal("", GetSetting("CU2026", "Run", "ChiudiXErrore", ""))
        Finally
            ChiudiTutto()
        End Try
    End Sub

End Class
