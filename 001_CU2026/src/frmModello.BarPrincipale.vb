' Loads the company header and a saved return into the main model form, and handles the ribbon
' commands that close, save, delete, print and add or edit rows. On load, the company's registry
' data fill the header labels. RichiamaModelloEsistente then reads the cover, CT, D, G1 to G4, H
' and L tables for one ID, and binds them to their data sets. Loading and the error path share the
' wait form and the form's Enabled state, so both paths close the one and restore the other.
' Deleting touches those same nine tables by the ID shown in lblID.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base

Partial Public Class frmModello
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Private Sub frmModello_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        On Error GoTo Errore

        tabModello.TabIndex = 0

        Dim rs As New ADODB.Recordset

        ' Everything below runs only when a company code is set; with an empty code the form opens
        ' with blank header labels.
        If CodAnaAzienda <> "" Then
            If AziendaAbaco Then
                Me.BarButtonItemImportDaAbaco.Enabled = True
            End If

            ' GetSetting reads the per-user VB application settings; a blank or whitespace-only
            ' connection string leaves the participant import disabled.
            If Trim(GetSetting("CU2026", "Costanti", "Connessione", "")) <> "" Then
                BarButtonItemImportaPercipienti.Enabled = True
            End If

            'dati ANAGRAFICA (per VB6)
            rs.Open("SELECT * FROM AB_AZIENDE WHERE CodiceAZ='" & Replace(CodAnaAzienda, "'", "''") & "'", Base, ADODB.CursorTypeEnum.adOpenForwardOnly, ADODB.LockTypeEnum.adLockReadOnly)
            ' Every column is checked for DBNull before assignment, so a missing value leaves the
            ' label's design-time text in place.
            If Not rs.EOF Then
                If Not IsDBNull(rs.Fields("CF").Value) Then lblCF.Text = rs.Fields("CF").Value
                If Not IsDBNull(rs.Fields("Persona").Value) Then
                    ' A true Persona flag means a natural person, shown as surname then name, for
                    ' example "SURNAME" plus "NAME" gives "SURNAME NAME"; otherwise the company
                    ' name RS is used.
                    If rs.Fields("Persona").Value Then
                        If Not IsDBNull(rs.Fields("COGNOME").Value) Then lblDenominazione.Text = rs.Fields("COGNOME").Value
                        ' If COGNOME is null but NOME is not, the result begins with a space.
                        If Not IsDBNull(rs.Fields("NOME").Value) Then lblDenominazione.Text = lblDenominazione.Text & " " & rs.Fields("NOME").Value
                    Else
                        If Not IsDBNull(rs.Fields("RS").Value) Then lblDenominazione.Text = rs.Fields("RS").Value
                    End If
                End If
                If Not IsDBNull(rs.Fields("TEL_FAX").Value) Then lblTelFax.Text = rs.Fields("TEL_FAX").Value
                If Not IsDBNull(rs.Fields("EMAIL").Value) Then lblEmail.Text = rs.Fields("EMAIL").Value
                ' Copies the finished name to the status bar, so it must follow the name assembly
                ' above.
                Me.stbPanelLeftAna.Caption = Me.lblDenominazione.Text

                'dati LEGALE RAPPRESENTANTE (per VB6)
                If Not IsDBNull(rs.Fields("RCF").Value) Then lblRCF.Text = rs.Fields("RCF").Value
                If Not IsDBNull(rs.Fields("RCODICECARICA").Value) Then lblRCODICECARICA.Text = rs.Fields("RCODICECARICA").Value
                If Not IsDBNull(rs.Fields("RCOGNOME").Value) Then lblRDenominazione.Text = rs.Fields("RCOGNOME").Value
                If Not IsDBNull(rs.Fields("RNOME").Value) Then lblRDenominazione.Text = lblRDenominazione.Text & " " & rs.Fields("RNOME").Value

                'dati INTERMEDIARIO (per VB6)
                If Not IsDBNull(rs.Fields("RCFRS").Value) Then lblRCFRS.Text = rs.Fields("RCFRS").Value
                If Not IsDBNull(rs.Fields("RCF").Value) Then lblRCF.Text = rs.Fields("RCF").Value
                If Not IsDBNull(rs.Fields("INTCF").Value) Then lblINTCF.Text = rs.Fields("INTCF").Value
                If Not IsDBNull(rs.Fields("RCASIPARTICOLARI").Value) Then
                    If rs.Fields("RCASIPARTICOLARI").Value Then lblRCASIPARTICOLARI.Text = "X"
                End If
            End If
            rs.Close()

            ' Runs only after the header labels are filled, as the last step of a load with a
            ' company code.
            Call AccendiLBLAnomalie()
        End If

        Exit Sub
' Error path: the form is re-enabled and any open wait form is closed before the message is shown.
Errore:
        Me.Enabled = True
        If SplashScreenManagerAttesa.IsSplashFormVisible Then SplashScreenManagerAttesa.CloseWaitForm()

        ' Any answer other than "N" resumes at the statement after the failing one; "N" reaches
        ' End, which terminates the whole application.
        If basGestioneErrore.GestioneERRORE(Err.Number, Err.Description, Text & " frmModello_Load", False) <> "N" Then Resume Next
        End
    End Sub

    Public Sub RichiamaModelloEsistente(rmID As Long)
        On Error GoTo errore
        Dim ctrichiesto As String
        ' Every query below shares this filter, for example rmID = 42 gives " WHERE ID=42"; rmID
        ' is a Long, so only digits and a sign reach the SQL.
        ctrichiesto = " WHERE ID=" & rmID & ""

        Dim rs As New ADODB.Recordset
        Dim rsa As New ADODB.Recordset

        ' The wait form and the disabled form must both be undone before leaving; the normal exit
        ' and the error path each do so.
        SplashScreenManagerAttesa.ShowWaitForm()
        SplashScreenManagerAttesa.SetWaitFormCaption("Caricamento modello")
        SplashScreenManagerAttesa.SetWaitFormDescription("Attendere prego...")
        Me.Enabled = False

        'carica DATACREAZIONEMOD
        Me.lblDATACREAZIONEMOD.Text = FormatDateTime(Now, DateFormat.ShortDate)

        'carica dati non in tabella 
        rs.Open("SELECT * FROM AB_FRONTESPIZIO " & ctrichiesto & "", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
        If Not rs.EOF Then
            Me.lblID.Text = rs.Fields("ID").Value
            If Not IsDBNull(rs.Fields("DATACREAZIONEMOD").Value) Then
                Me.lblDATACREAZIONEMOD.Text = rs.Fields("DATACREAZIONEMOD").Value
            Else
                Me.lblDATACREAZIONEMOD.Text = FormatDateTime(Now, DateFormat.ShortDate)
            End If
            If Not IsDBNull(rs.Fields("DATAIMPEGNO").Value) Then txtDATAIMPEGNO.Text = rs.Fields("DATAIMPEGNO").Value
            If Not IsDBNull(rs.Fields("FIRMA").Value) Then chkFIRMA.Checked = rs.Fields("FIRMA").Value
            If Not IsDBNull(rs.Fields("DATAFIRMA").Value) Then txtDATAFIRMA.Text = rs.Fields("DATAFIRMA").Value
            If Not IsDBNull(rs.Fields("FIRMASTINT").Value) Then txtFIRMASTINT.Text = rs.Fields("FIRMASTINT").Value
            If Not IsDBNull(rs.Fields("FIRMAST").Value) Then txtFIRMAST.Text = rs.Fields("FIRMAST").Value
            If Not IsDBNull(rs.Fields("EVENTIECCEZIONALI").Value) Then Me.lblEVENTIECCEZIONALI.Text = rs.Fields("EVENTIECCEZIONALI").Value
            ' A stored zero is shown as an empty label.
            If Me.lblEVENTIECCEZIONALI.Text = "0" Then Me.lblEVENTIECCEZIONALI.Text = ""
            ' Option 1 is the default; a non-null TIPO_IMPEGNO equal to "1" keeps it, and any
            ' other non-null value selects option 2.
            Me.optTIPO_IMPEGNO_1.Checked = True
            Me.optTIPO_IMPEGNO_2.Checked = False
            If Not IsDBNull(rs.Fields("TIPO_IMPEGNO").Value) Then
                If rs.Fields("TIPO_IMPEGNO").Value = "1" Then
                    Me.optTIPO_IMPEGNO_1.Checked = True
                    Me.optTIPO_IMPEGNO_2.Checked = False
                Else
                    Me.optTIPO_IMPEGNO_1.Checked = False
                    Me.optTIPO_IMPEGNO_2.Checked = True
                End If
            End If
        End If
        rs.Close()

        'carica dati tab.CT
        rs.Open("SELECT * FROM CT " & ctrichiesto & "", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
        If Not rs.EOF Then

            Dim rsb As New ADODB.Recordset

            ' The CT fiscal code comes from the company registry, not from the CT row itself.
            rsb.Open("SELECT CF FROM AB_AZIENDE WHERE CodiceAZ='" & Replace(CodAnaAzienda, "'", "''") & "'", Base, ADODB.CursorTypeEnum.adOpenForwardOnly, ADODB.LockTypeEnum.adLockReadOnly)
            If Not rsb.EOF Then
                If Not IsDBNull(rsb.Fields("CF").Value) Then txtCTCF.Text = rsb.Fields("CF").Value
            End If
            rsb.Close()

            If Not IsDBNull(rs.Fields("CELLULARE").Value) Then txtCELLULARE.Text = rs.Fields("CELLULARE").Value
            If Not IsDBNull(rs.Fields("EMAIL").Value) Then txtEMAIL.Text = rs.Fields("EMAIL").Value
            ' FISCONLINE and FIRMASOSTITUTO are assigned without a DBNull check, so a null there
            ' goes to the error handler, which may resume at the next line.
            chkFISCONLINE.Checked = rs.Fields("FISCONLINE").Value
            If Not IsDBNull(rs.Fields("CODSEDEENTRATEL").Value) Then txtCODSEDEENTRATEL.Text = rs.Fields("CODSEDEENTRATEL").Value
            If Not IsDBNull(rs.Fields("INTCF").Value) Then txtINTCF.Text = rs.Fields("INTCF").Value
            If Not IsDBNull(rs.Fields("INTCODSEDEENTRATEL").Value) Then txtINTCODSEDEENTRATEL.Text = rs.Fields("INTCODSEDEENTRATEL").Value
            If Not IsDBNull(rs.Fields("INTCELLULARE").Value) Then txtINTCELLULARE.Text = rs.Fields("INTCELLULARE").Value
            If Not IsDBNull(rs.Fields("INTEMAIL").Value) Then txtINTEMAIL.Text = rs.Fields("INTEMAIL").Value
            chkFIRMASOSTITUTO.Checked = rs.Fields("FIRMASOSTITUTO").Value

            ' Marks that a CT row exists for this model.
            lblCT.Text = "X"
        End If
        rs.Close()


        'carica tab.D
        rsa.Open("SELECT * FROM D " & ctrichiesto & "", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
        ' Moving to the last record and back on the keyset cursor puts it at the first row before
        ' the fill; an empty result skips the moves.
        If Not rsa.EOF Then rsa.MoveLast() : rsa.MoveFirst()
        daD.Fill(dsD, rsa, "D")
        ' The participants grid is bound to table D, and its columns are then sized to their
        ' contents.
        GridControlPercipienti.DataSource = dsD
        GridControlPercipienti.DataMember = "D"

        GridViewPercipienti.BestFitColumns() 'serve per visualizzare tutti i campi al loro interno rispetto alla larghezza della finestra

        'carica tab.G1
        rsa.Open("SELECT * FROM G1 " & ctrichiesto & "", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
        If Not rsa.EOF Then
            rsa.MoveLast()
            rsa.MoveFirst()
            ' With a keyset cursor, RecordCount is reliable after MoveLast; when G1 is empty the
            ' label is not updated and keeps its previous text.
            Me.lblNG.Text = rsa.RecordCount
        End If
        daG1.Fill(dsG1, rsa, "G1")

        'carica tab.G2
        rsa.Open("SELECT * FROM G2 " & ctrichiesto & "", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
        If Not rsa.EOF Then rsa.MoveLast() : rsa.MoveFirst()
        daG2.Fill(dsG2, rsa, "G2")

        'carica tab.G3
        rsa.Open("SELECT * FROM G3 " & ctrichiesto & "", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
        If Not rsa.EOF Then rsa.MoveLast() : rsa.MoveFirst()
        daG3.Fill(dsG3, rsa, "G3")

        'carica tab.G4
        rsa.Open("SELECT * FROM G4 " & ctrichiesto & "", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
        If Not rsa.EOF Then rsa.MoveLast() : rsa.MoveFirst()
        daG4.Fill(dsG4, rsa, "G4")

        'carica tab.H
        rsa.Open("SELECT * FROM H " & ctrichiesto & "", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
        If Not rsa.EOF Then
            rsa.MoveLast()
            rsa.MoveFirst()
            ' Same count logic as G1, applied to table H.
            Me.lblNH.Text = rsa.RecordCount
        End If
        daH.Fill(dsH, rsa, "H")

        'carica tab.L
        rsa.Open("SELECT * FROM L " & ctrichiesto & "", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
        If Not rsa.EOF Then
            rsa.MoveLast()
            rsa.MoveFirst()
            ' Same count logic again, for table L.
            Me.lblNL.Text = rsa.RecordCount
        End If
        daL.Fill(dsL, rsa, "L")

        ' Recomputed after all tables are loaded, so it reflects the model just read.
        AccendiLBLAnomalie()

        Me.Enabled = True
        If SplashScreenManagerAttesa.IsSplashFormVisible Then SplashScreenManagerAttesa.CloseWaitForm()
        Exit Sub
errore:
        Me.Enabled = True
        If SplashScreenManagerAttesa.IsSplashFormVisible Then SplashScreenManagerAttesa.CloseWaitForm()

        If basGestioneErrore.GestioneERRORE(Err.Number, Err.Description, Text & " RichiamaModelloEsistente", False) <> "N" Then Resume Next
        End
    End Sub

#Region "BarPrincipale"

    Private Sub BarButtonItemCambiaModello_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemCambiaModello.ItemClick
        TimerAutoSalvataggio.Enabled = False ' azzero contatore autosalvataggio
        ' The flag is set before Close, so it is already in place when the closing events run;
        ' errors raised during Close are ignored.
        ControllaUscita = True
        On Error Resume Next
        Me.Close()
        On Error GoTo 0
    End Sub

    Private Sub BarButtonItemInviaFiile_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemInviaFiile.ItemClick
        TimerAutoSalvataggio.Enabled = False 'azzera il contatore autosalvataggio
        ' Same closing path as the change-model command, but it raises the send-file flag instead.
        InviaFile = True
        On Error Resume Next
        Me.Close()
        On Error GoTo 0
    End Sub

    Private Sub BarButtonItemSalva_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemSalva.ItemClick
        TimerAutoSalvataggio.Enabled = False ' azzero contatore autosalvataggio
        ' Salva runs only when ControllaDati returns True; the autosave timer stays off either
        ' way.
        If ControllaDati() = True Then Salva()
    End Sub

    Private Sub BarButtonItemElimina_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemElimina.ItemClick
        TimerAutoSalvataggio.Enabled = False ' azzero contatore autosalvataggio
        ' An ID of "0" means the model has never been stored, so there is nothing to delete from
        ' the database.
        If lblID.Text <> "0" Then
            If MsgBox("Confermi eliminazione modello corrente?", vbQuestion + vbYesNo + vbDefaultButton2, Text) = vbYes Then
                ' The same ID is removed from all nine tables, using the DELETE prefix returned by
                ' strDELETE; CLng fails if the label text is not numeric.
                Base.Execute(basModulo.strDELETE("SQL") & "AB_FRONTESPIZIO WHERE ID=" & CLng(lblID.Text))
                Base.Execute(basModulo.strDELETE("SQL") & "CT WHERE ID=" & CLng(lblID.Text))
                Base.Execute(basModulo.strDELETE("SQL") & "D WHERE ID=" & CLng(lblID.Text))
                Base.Execute(basModulo.strDELETE("SQL") & "G1 WHERE ID=" & CLng(lblID.Text))
                Base.Execute(basModulo.strDELETE("SQL") & "G2 WHERE ID=" & CLng(lblID.Text))
                Base.Execute(basModulo.strDELETE("SQL") & "G3 WHERE ID=" & CLng(lblID.Text))
                Base.Execute(basModulo.strDELETE("SQL") & "G4 WHERE ID=" & CLng(lblID.Text))
                Base.Execute(basModulo.strDELETE("SQL") & "H WHERE ID=" & CLng(lblID.Text))
                Base.Execute(basModulo.strDELETE("SQL") & "L WHERE ID=" & CLng(lblID.Text))

                ControllaUscita = False
                ' The management form is shown before this form closes and is disposed.
                frmGestioneModello.Show()
                Me.Close()
                Me.Dispose()
            End If
        Else
            ' An unsaved model is simply discarded; errors from closing or disposing are
            ' suppressed, and Err is cleared afterwards.
            If MsgBox("Confermi eliminazione modello corrente?", vbQuestion + vbYesNo + vbDefaultButton2, Text) = vbYes Then
                frmGestioneModello.Show()
                ControllaUscita = False
                On Error Resume Next
                Me.Close()
                Me.Dispose()
                Err.Number = 0
                On Error GoTo 0
            End If
        End If
    End Sub

    ''' <summary>
    ''' Applies the shared list preview settings whenever the participants grid is printed.
    ''' </summary>
    Private Sub GridListaView_PrintInitialize(sender As Object, e As PrintInitializeEventArgs) Handles GridViewPercipienti.PrintInitialize
        ImpostaAnteprimaListe(e.PrintingSystem, True)
    End Sub

    Private Sub BarButtonItemStampaLista_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemStampaLista.ItemClick
        GridControlPercipienti.ShowRibbonPrintPreview()
    End Sub

    Private Sub BarButtonItemRigoIns_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemRigoIns.ItemClick
        NuovoRigo()
    End Sub

    Private Sub ToolStripMenuItemNuovoRigo_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItemNuovoRigo.Click
        NuovoRigo()
    End Sub

    ''' <summary>
    ''' Shared by the ribbon button and the context menu item, so both add rows the same way.
    ''' </summary>
    Private Sub NuovoRigo()
        ' Clears the working data before the new row is edited; Dato(28) is then set to "1" when
        ' the send-type label has text.
        SvuotaDati(True, True, True, True)
        If lblTIPOINVIO_1_2.Text <> "" Then
            Dato(28) = "1"
        End If

        ' Adding a row turns autosave on, while the bar commands above turn it off.
        TimerAutoSalvataggio.Enabled = True

        ' The registry flag is "Si" only while the modal row editor is open. ShowDialog blocks, so
        ' the reset to an empty string runs after the dialog has been closed and disposed.
        SaveSetting("CU2026", "Run", "CUAperta", "Si")

        Dim frmcuins As New frmCU
        ' Called with four False flags and a row ID of 0L, plus the current model type.
        frmcuins.Rigo(False, False, False, False, 0L, TipoModello)
        frmcuins.ShowDialog()
        frmcuins.Dispose()

        SaveSetting("CU2026", "Run", "CUAperta", "")
    End Sub

    ''' <summary>
    ''' Editing, like adding, is reachable from both the ribbon and the context menu.
    ''' </summary>
    Private Sub BarButtonItemRigoEdit_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemRigoEdit.ItemClick
        ModificaRigo()
    End Sub

    Private Sub ToolStripMenuItemModificaRigo_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItemModificaRigo.Click
        ModificaRigo()
    End Sub

#End Region

End Class
