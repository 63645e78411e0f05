' Handles the model form's ribbon and menu commands. These cover editing and deleting recipient
' rows in GridViewPercipienti, printing the whole model or one PDF per selected recipient through
' DllStampaModelloDev, opening the search, import and about dialogs, and checking the header data
' before printing. Both print commands follow the same order: ControllaDati, then Salva, then
' lblID must differ from "0" and VersioneDemo must return False before the DLL is called. Most
' commands switch TimerAutoSalvataggio off first; editing a row and the three import commands turn
' it back on. The row commands read only the first selected grid handle, except single-PDF
' printing, which walks every selected one.
Imports System.IO

Partial Public Class frmModello
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

#Region "Quadri D"

    ''' <summary>
    ''' Opens the certificate editor for the first selected grid row. With no selection it returns
    ''' before changing any state. RiempiDati receives the row before the editor is built and given
    ''' QH, QG, QL, NPROG and TipoModello.
    ''' </summary>
    Private Sub ModificaRigo()

        Dim rowsHandle As Integer() = GridViewPercipienti.GetSelectedRows()

        If rowsHandle.Length = 0 Then
            Exit Sub
        End If

        Dim MyDataRowView As DataRowView = GridViewPercipienti.GetRow(rowsHandle(0))

        RiempiDati(MyDataRowView)

        TimerAutoSalvataggio.Enabled = True

        ' VB's SaveSetting writes the CUAperta flag to the registry under the CU2026 key. It reads
        ' "Si" while the modal editor is open and is emptied again once ShowDialog returns.
        SaveSetting("CU2026", "Run", "CUAperta", "Si")

        Dim objFrmCU As New frmCU
        objFrmCU.Rigo(True, QH, QG, QL, NPROG, TipoModello)
        objFrmCU.ShowDialog()
        ' A form shown with ShowDialog is not disposed when it closes, so it is disposed
        ' explicitly here.
        objFrmCU.Dispose()

        SaveSetting("CU2026", "Run", "CUAperta", "")

    End Sub

    Private Sub BarButtonItemRigoDel_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemRigoDel.ItemClick
        EliminaRigo()
    End Sub

    Private Sub ToolStripMenuItemEliminaRigo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemEliminaRigo.Click
        EliminaRigo()
    End Sub

    ''' <summary>
    ''' The ribbon button and the context menu both call this. Only the first selected row is
    ''' removed, even when several are selected, and only if the user answers Yes.
    ''' </summary>
    Private Sub EliminaRigo()

        Dim rowsHandle As Integer() = GridViewPercipienti.GetSelectedRows()

        If rowsHandle.Length = 0 Then
            Exit Sub
        End If

        Dim MyDataRowView As DataRowView = GridViewPercipienti.GetRow(rowsHandle(0))

        Dim bln As MsgBoxResult

        ' DefaultButton2 makes No the default button, so pressing Enter leaves the row in place.
        bln = MsgBox("Confermi la cancellazione del rigo?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question Or MsgBoxStyle.DefaultButton2, "Eliminazione percipienti")

        If bln <> MsgBoxResult.Yes Then
            Exit Sub
        End If

        EliminaRiga(MyDataRowView)

    End Sub

    Private Sub BarButtonItemCancellaElenco_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemCancellaElenco.ItemClick

        ' When the D table has no rows there is nothing to clear, so no confirmation is asked.
        If dsD.Tables("D").Rows.Count = 0 Then
            Exit Sub
        End If

        Dim bln As MsgBoxResult

        bln = MsgBox("Verranno cancellati tutti i percipienti e le loro certificazioni. Continuare?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question Or MsgBoxStyle.DefaultButton2, "Eliminazione percipienti")

        If bln <> MsgBoxResult.Yes Then
            Exit Sub
        End If

        ' EliminaQuadro runs only after an explicit Yes to a warning that every recipient and its
        ' certifications will go.
        EliminaQuadro()

    End Sub

#End Region

#Region "Chiamate New"

    Private Sub BarButtonItemInfo_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemInfo.ItemClick
        ' Autosave is switched off and this handler never turns it back on. The About form is
        ' modeless and owned by this form.
        TimerAutoSalvataggio.Enabled = False
        Dim objFrmAbout = New frmAbout
        objFrmAbout.Show(Me)
    End Sub

#End Region

#Region "Stampa del modello tramite la DLL"

    Private Sub BarButtonItemStampaModello_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemStampaModello.ItemClick

        ' Autosave stays off after printing, because nothing in this handler re-enables it.
        TimerAutoSalvataggio.Enabled = False

        ' ControllaDati shows its own message and focuses the faulty field, so a False result only
        ' needs to stop here.
        If ControllaDati() = False Then
            Exit Sub
        End If

        'salvataggio dei dati in sessione
        Salva()

        ' lblID.Text is the model key passed to IniziaStampa. If it still reads "0" after Salva,
        ' the command stops without printing.
        If lblID.Text = "0" Then
            Exit Sub
        End If

        'controllo della versione demo
        If VersioneDemo() Then
            Exit Sub
        End If

        'dati della tabella impostazierptemplate per il modello deciso
        frmFitroStampa.ShowDialog()

        'criterio di ordinamento da visualizzare
        Select Case CampoDOrdinamentoStampa
            ' After the filter dialog, an empty CampoDOrdinamentoStampa ends the command. Any
            ' other value continues to printing.
            Case ""
                Exit Sub

            Case Else

        End Select

        ' StampaOrdinario chooses both the template subfolder and the DLL class. Otherwise both
        ' branches follow the same sequence: disable the form, start TimerErroreiClassi, call
        ' IniziaStampa, call StampaDefinitivamente, then restore the cursor, the form and the
        ' timer.
        If StampaOrdinario Then
            'stampa modello ordinario
            TimerErroreiClassi.Enabled = True
            Me.Enabled = False
            Cursor.Current = Cursors.WaitCursor

            Dim objStampaOrdinario As New DllStampaModelloDev.clsStampaModelloOrdinario

            Cursor.Current = Cursors.WaitCursor
            ' Path.GetDirectoryName drops the last segment of CartellaDtb. For example,
            ' "D:\CU\archivio.mdb" makes the templates folder "D:\CU\Modelli\Pagine\Ordinario".
            Dim PercorsoModelli As String = Path.GetDirectoryName(CartellaDtb) & "\Modelli\Pagine\Ordinario"

            objStampaOrdinario = New DllStampaModelloDev.clsStampaModelloOrdinario

            Cursor.Current = Cursors.WaitCursor
            ' This passes 0 where single printing passes a recipient's PROGRESSIVO, together with
            ' the chosen sort field and the field to display. A False return is reported as
            ' templates not found, and nothing is printed.
            If objStampaOrdinario.IniziaStampa(PercorsoModelli, lblID.Text, StringaConnessioneDB, CodAnaAzienda, 0, CampoDOrdinamentoStampa, CampoOrdinamentoDaStampare) = True Then
                Me.Refresh()
                Cursor.Current = Cursors.WaitCursor
                ' Empty name and folder with False, whereas single-PDF printing passes the
                ' recipient code, the chosen folder and True.
                objStampaOrdinario.StampaDefinitivamente("", "", False)
                Me.Refresh()
            Else
                MsgBox("Modelli non trovati", MsgBoxStyle.Critical, "Controllo:")
            End If
            objStampaOrdinario = Nothing
            Cursor.Current = Cursors.Default
            Me.Enabled = True
            TimerErroreiClassi.Enabled = False
        Else
            'stampa modello sintetico
            Me.Enabled = False
            Cursor.Current = Cursors.WaitCursor

            Dim objStampaSintetico As New DllStampaModelloDev.clsStampaModelloSintetico
            TimerErroreiClassi.Enabled = True

            Cursor.Current = Cursors.WaitCursor
            ' Same steps as the ordinary branch, with templates taken from the Sintetico
            ' subfolder.
            Dim PercorsoModelli As String = Path.GetDirectoryName(CartellaDtb) & "\Modelli\Pagine\Sintetico"
            objStampaSintetico = New DllStampaModelloDev.clsStampaModelloSintetico

            Cursor.Current = Cursors.WaitCursor
            If objStampaSintetico.IniziaStampa(PercorsoModelli, lblID.Text, StringaConnessioneDB, CodAnaAzienda, 0, CampoDOrdinamentoStampa, CampoOrdinamentoDaStampare) = True Then
                Me.Refresh()
                Cursor.Current = Cursors.WaitCursor
                objStampaSintetico.StampaDefinitivamente("", "", False)
                Me.Refresh()
            Else
                MsgBox("Modelli non trovati", MsgBoxStyle.Critical, "Controllo:")
            End If
            objStampaSintetico = Nothing
            Cursor.Current = Cursors.Default
            Me.Enabled = True
            TimerErroreiClassi.Enabled = False
        End If

    End Sub

#End Region

#Region "Stampa singolo file PDF di ogni modello"

    Private Sub BarButtonItemStampaSingoloModello_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemStampaSingoloModello.ItemClick

        TimerAutoSalvataggio.Enabled = False

        If ControllaDati() = False Then
            Exit Sub
        End If

        'salvataggio dei dati in sessione
        Salva()

        If lblID.Text = "0" Then
            Exit Sub
        End If

        'STAMPO SEMPRE IL MODELLO SINTETICO, QUELLO CON LE SINGOLE PAGINE

        'controllo della versione demo
        If VersioneDemo() Then
            Exit Sub
        End If

        'verifica che almeno una riga sia stata selezionata
        Dim bolSelezionato As Boolean = False
        ' Only the grid selection decides who is printed. With an empty selection the user is sent
        ' to the D tab instead.
        Dim rowsHandle As Integer() = GridViewPercipienti.GetSelectedRows()

        If rowsHandle.Length = 0 Then
            bolSelezionato = False
        Else
            bolSelezionato = True
        End If

        If bolSelezionato = False Then
            MsgBox("Selezionare le certificazioni da stampare singolarmente.", MsgBoxStyle.Exclamation, "Stampa singola certificazione")
            tabModello.SelectedPage = UiTabPageD
            Exit Sub
        End If

        'cartella di destinazione
        Dim result As DialogResult = FolderBrowserDialogCartellaSingoliFile.ShowDialog()

        ' Cancelling the folder picker stops before any file is produced.
        If result <> Windows.Forms.DialogResult.OK Then
            Exit Sub
        End If

        Dim percorsoCartella As String = FolderBrowserDialogCartellaSingoliFile.SelectedPath

        'qui eseguo i file sintetico

        'Stampa di tutt e le righe selezionate
        For j As Integer = 0 To rowsHandle.Length - 1

            ' Group rows of a grouped grid are skipped by jumping to Prossimo, which just moves on
            ' to the next handle.
            If GridViewPercipienti.IsGroupRow(rowsHandle(j)) = True Then
                GoTo Prossimo
            End If

            Dim MyDataRowView As DataRowView = GridViewPercipienti.GetRow(rowsHandle(j))

            Dim strCFPercipiente As String = MyDataRowView("CF")
            ' The output name is the CF, or "PCF" plus PROGRESSIVO when the CF is blank. For
            ' example, PROGRESSIVO 12 gives "PCF12".
            If strCFPercipiente = "" Then strCFPercipiente = "PCF" & MyDataRowView("PROGRESSIVO")

            'stampa cert. singola
            Me.Enabled = False
            Cursor.Current = Cursors.WaitCursor

            Dim objStampaSintetico As New DllStampaModelloDev.clsStampaModelloSintetico

            TimerErroreiClassi.Enabled = True

            Cursor.Current = Cursors.WaitCursor
            Dim PercorsoModelli As String = Path.GetDirectoryName(CartellaDtb) & "\Modelli\Pagine\Sintetico"
            objStampaSintetico = New DllStampaModelloDev.clsStampaModelloSintetico

            Cursor.Current = Cursors.WaitCursor
            ' Each recipient gets its own DLL instance. The CLng of PROGRESSIVO narrows the print
            ' to that recipient, sorted by "CF".
            If objStampaSintetico.IniziaStampa(PercorsoModelli, lblID.Text, StringaConnessioneDB, CodAnaAzienda, CLng(MyDataRowView("PROGRESSIVO")), "CF", "") = True Then
                Me.Refresh()
                Cursor.Current = Cursors.WaitCursor
                ' True, together with the name and the chosen folder, tells the DLL to write a
                ' separate file for this recipient.
                objStampaSintetico.StampaDefinitivamente(strCFPercipiente, percorsoCartella, True)
                Me.Refresh()
            Else
                MsgBox("Modelli non trovati", MsgBoxStyle.Critical, "Controllo:")
            End If
            objStampaSintetico = Nothing
            Cursor.Current = Cursors.Default
            Me.Enabled = True
            TimerErroreiClassi.Enabled = False

Prossimo:

        Next

        ' This message appears after the loop even if IniziaStampa failed for some rows.
        MsgBox("Creazione file PDF terminata.", MsgBoxStyle.Information, "Stampa singola certificazione")

    End Sub

#End Region

#Region "Richiama CU"

    Private Sub BarButtonItemRichiamaD_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemRichiamaD.ItemClick

        TimerAutoSalvataggio.Enabled = False

        ' The search dialog is modal and disposed afterwards, and autosave is left off.
        Dim objFrmRicercaCU = New frmRicercaCU
        objFrmRicercaCU.ShowDialog()
        objFrmRicercaCU.Dispose()

    End Sub

#End Region

#Region "Importazione e quadro H"

    Private Sub BarButtonItemImportDaAbaco_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemImportDaAbaco.ItemClick
        TimerAutoSalvataggio.Enabled = False
        ' Autosave is suspended so the timer cannot tick while the import runs. It is switched
        ' back on afterwards.
        ImportQuadroH_Da_Abaco()
        TimerAutoSalvataggio.Enabled = True
    End Sub

#End Region

#Region "Separatore decimali decimali"
    Private Sub BarButtonItemImportCSV_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemImportCSV.ItemClick
        TimerAutoSalvataggio.Enabled = False
        Dim objFrmImportaCSV = New frmImportaCSV
        ' The type checkbox of the CSV import is usable only when TipoModello is not "0".
        If TipoModello <> "0" Then
            objFrmImportaCSV.chkTipo.Enabled = True
        Else
            objFrmImportaCSV.chkTipo.Enabled = False
        End If
        objFrmImportaCSV.ShowDialog()
        objFrmImportaCSV.Dispose()
        TimerAutoSalvataggio.Enabled = True
    End Sub

#End Region

#Region "Importazione percipienti"

    Private Sub BarButtonItemImportaPercipienti_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemImportaPercipienti.ItemClick
        TimerAutoSalvataggio.Enabled = False
        ' Same pattern as the other imports: autosave off for the duration of the import, then on
        ' again.
        ImportD_DaCU2025()
        TimerAutoSalvataggio.Enabled = True
    End Sub

#End Region

#Region "Controllo dei dati CT"

    ''' <summary>
    ''' The result starts as True. Each failing check shows a message, switches to the tab holding
    ''' the field, focuses the field and sets False. The intermediary and signature checks return at
    ''' the first failure.
    ''' </summary>
    Private Function ControllaDati() As Boolean

        ControllaDati = True

        ' An intermediary is taken as present whenever lblINTCF is not blank.
        If Trim(lblINTCF.Text) <> "" Then

            'data impegno a trasmettere
            If txtDATAIMPEGNO.Text = "__/__/____" Then txtDATAIMPEGNO.Text = ""
            ' The untouched mask "__/__/____" is cleared on the line above, so an unfilled date
            ' fails here as missing rather than as invalid.
            If txtDATAIMPEGNO.Text = "" Then
                MsgBox("Data dell'impegno a trasmettere obbligatoria in presenza di intermediario.", MsgBoxStyle.Exclamation, "Controllo")
                tabModello.SelectedPage = UiTabPageDati
                txtDATAIMPEGNO.Focus()
                ControllaDati = False
                Exit Function
            End If
            If txtDATAIMPEGNO.Text = "__/__/____" Then
                MsgBox("Data dell'impegno a trasmettere obbligatoria in presenza di intermediario.", MsgBoxStyle.Exclamation, "Controllo")
                tabModello.SelectedPage = UiTabPageDati
                txtDATAIMPEGNO.Focus()
                ControllaDati = False
                Exit Function
            End If
            ' IsDate parses the text with the current culture's date format.
            If IsDate(txtDATAIMPEGNO.Text) = False Then
                MsgBox("Data dell'impegno a trasmettere non corretta.", MsgBoxStyle.Exclamation, "Controllo")
                tabModello.SelectedPage = UiTabPageDati
                txtDATAIMPEGNO.Focus()
                ControllaDati = False
                Exit Function
            End If

        End If

        'firma del sostituto
        If chkFIRMA.Checked Then
            'data firma sostituto
            If txtDATAFIRMA.Text = "__/__/____" Then txtDATAFIRMA.Text = ""
            ' The same missing-then-invalid sequence as for the commitment date, applied when
            ' chkFIRMA is ticked.
            If txtDATAFIRMA.Text = "" Then
                MsgBox("Data firma sostituto obbligatoria in presenza della firma.", MsgBoxStyle.Exclamation, "Controllo")
                tabModello.SelectedPage = UiTabPageDati
                txtDATAFIRMA.Focus()
                ControllaDati = False
                Exit Function
            End If
            If txtDATAFIRMA.Text = "__/__/____" Then
                MsgBox("Data firma sostituto obbligatoria in presenza della firma.", MsgBoxStyle.Exclamation, "Controllo")
                tabModello.SelectedPage = UiTabPageDati
                txtDATAFIRMA.Focus()
                ControllaDati = False
                Exit Function
            End If
            If IsDate(txtDATAFIRMA.Text) = False Then
                MsgBox("Data firma sostituto non valida.", MsgBoxStyle.Exclamation, "Controllo")
                tabModello.SelectedPage = UiTabPageDati
                txtDATAFIRMA.Focus()
                ControllaDati = False
                Exit Function
            End If
        End If

        ' Two flags record which CT sections hold data. bolFISCONLINE comes from the channel
        ' checkbox or the sede code. bolABCSED comes from any intermediary field or the sostituto
        ' signature box.
        Dim bolFISCONLINE As Boolean = False
        Dim bolABCSED As Boolean = False
        If chkFISCONLINE.Checked Then bolFISCONLINE = True
        If Trim(txtCODSEDEENTRATEL.Text) <> "" Then bolFISCONLINE = True
        If Trim(txtINTCF.Text) <> "" Then bolABCSED = True
        If Trim(txtINTCELLULARE.Text) <> "" Then bolABCSED = True
        If Trim(txtINTCODSEDEENTRATEL.Text) <> "" Then bolABCSED = True
        If Trim(txtINTEMAIL.Text) <> "" Then bolABCSED = True
        If chkFIRMASOSTITUTO.Checked Then bolABCSED = True

        'Cod. fisc. del sostituto richiedente dice che non è obbligatorio se non è compilato B, ma obbligatorio se non compilato né A né B
        'cod fisc. uguale a quello del dichiarante

        If bolFISCONLINE Then
            ' Three checks run in order: the CF must be present, it must equal lblCF, and both
            ' flags may not be set together. For example, chkFISCONLINE ticked with txtINTEMAIL
            ' filled fails the third check.
            If Trim(txtCTCF.Text) = "" Then
                MsgBox("Codice Fiscale sostituto richiedente obbligatorio.", MsgBoxStyle.Exclamation, "Controllo")
                tabModello.SelectedPage = UiTabPageCT
                txtCTCF.Focus()
                ControllaDati = False
                Exit Function
            ElseIf Trim(txtCTCF.Text) <> Trim(lblCF.Text) Then
                MsgBox("Il codice fiscale del sostituto richiedente non è uguale al dichiarante.", MsgBoxStyle.Exclamation, "Controllo")
                tabModello.SelectedPage = UiTabPageCT
                txtCTCF.Focus()
                ControllaDati = False
                Exit Function
            ElseIf bolABCSED Then  'era immediato classe G, cambiata in messaggio in caso di presenza contemporanea del flusso e di dati in A, B, C e D
                MsgBox("Compilare la sezione A o la sezione B del quadro CT.", MsgBoxStyle.Exclamation, "Controllo")
                tabModello.SelectedPage = UiTabPageCT
                txtCTCF.Focus()
                ControllaDati = False
                Exit Function
            End If
        End If

        ' This block is reached with bolABCSED set only when bolFISCONLINE is False, since the
        ' block above returns otherwise. These branches do not exit, but nothing below resets the
        ' False result.
        If bolABCSED Then
            If Trim(txtCTCF.Text) = "" Then
                MsgBox("Codice Fiscale sostituto richiedente obbligatorio.", MsgBoxStyle.Exclamation, "Controllo")
                tabModello.SelectedPage = UiTabPageCT
                txtCTCF.Focus()
                ControllaDati = False
            ElseIf Trim(txtCTCF.Text) <> Trim(lblCF.Text) Then
                MsgBox("Il codice fiscale del sostituto richiedente non è uguale al dichiarante.", MsgBoxStyle.Exclamation, "Controllo")
                tabModello.SelectedPage = UiTabPageCT
                txtCTCF.Focus()
                ControllaDati = False
            Else
            End If
        Else
            'tutto posto
        End If

    End Function

#End Region

End Class
