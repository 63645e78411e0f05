' Manages the rows of the D table shown in GridViewPercipienti and the section records attached to
' each row by its PROGRESSIVO. RiempiDati copies a D row into the shared Dato array and into
' NPROG, QH, QG and QL, which the double-click handler then passes to frmCU. AggiungiRiga writes
' Dato back, either as a new row or over an existing one, and rebuilds the H, G1–G4 and L records.
' EliminaRiga and EliminaQuadro delete one row or every row together with those records. After
' each change TimerAutoSalvataggio is enabled again.
Imports DevExpress.XtraBars

Partial Public Class frmModello
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Private Sub GridControlPercipienti_DoubleClick(sender As Object, e As EventArgs) Handles GridControlPercipienti.DoubleClick


        ' Only the first selected row is used, even when several are selected; with none selected
        ' nothing opens.
        Dim selectedRows As Integer()
        selectedRows = GridViewPercipienti.GetSelectedRows()
        If selectedRows.Length = 0 Then
            Exit Sub
        End If

        Dim Riga As DataRowView = CType(GridViewPercipienti.GetRow(selectedRows(0)), DataRowView)

        ' RiempiDati must run before frmCU.Rigo, because it sets the NPROG, QH, QG and QL values
        ' passed to the dialog.
        RiempiDati(Riga)

        TimerAutoSalvataggio.Enabled = True
        ' The registry flag reads "Si" only while the modal dialog is open and is cleared once it
        ' closes; if the process ends during the dialog, the flag stays "Si".
        SaveSetting("CU2026", "Run", "CUAperta", "Si")
        Dim CU As New frmCU
        CU.Rigo(True, QH, QG, QL, NPROG, TipoModello)
        CU.ShowDialog()
        CU.Dispose()
        SaveSetting("CU2026", "Run", "CUAperta", "")


    End Sub

    ''' <summary>
    ''' Saves the current Dato contents as a D row. A new row gets a free PROGRESSIVO; in edit mode
    ''' the row matching aProgressivoInModifica is overwritten and its section records are deleted
    ''' and recreated. DaImport skips the anomaly refresh and the timer.
    ''' </summary>
    Public Sub AggiungiRiga(aModifica As Boolean, aModuloH As Long, aModuloG As Long, aModuloL As Long, DaImport As Boolean, aProgressivoInModifica As Long)
        On Error GoTo Errore

        Dim row As DataRow
        Dim NProgressivo As Long = aProgressivoInModifica

        If aModifica = False Then

            ' In edit mode NProgressivo keeps aProgressivoInModifica; only new rows ask
            ' ProgressivoLibero for a number.
            NProgressivo = ProgressivoLibero()

            row = dsD.Tables("D").NewRow()

            ' The row joins the table before its fields are filled; BeginEdit/EndEdit group all
            ' the assignments into one edit.
            dsD.Tables("D").Rows.Add(row)
            row.BeginEdit()
            row("PROGRESSIVO") = NProgressivo

            ' The Dato indices are not in column order (STATOESTERO comes from 37, ELUOGOATTINENZA
            ' from 39, EFRONTALIERE from 40). This mapping must stay identical to the edit branch
            ' below and to RiempiDati.
            row("CF") = Dato(1)
            row("COGNOME") = Dato(2)
            row("NOME") = Dato(3)
            row("SESSO") = Dato(4)
            row("DATANASCITA") = Dato(5)
            row("COMUNENASCITA") = Dato(6)
            row("PRNASCITA") = Dato(7)
            row("CATECORIEPARTICOLARI") = Dato(8)
            row("EVENTIECCEZ") = Dato(9)
            row("CASIDIESCLUSIONE") = Dato(10)
            row("STATOESTERO") = Dato(37)
            row("COMUNE2025") = Dato(11)
            row("PR2025") = Dato(12)
            row("CODICECOMUNE2025") = Dato(13)
            row("COMUNE2026") = Dato(14)
            row("PR2026") = Dato(15)
            row("CODICECOMUNE2026") = Dato(16)
            row("RCF") = Dato(17)
            row("ECF") = Dato(18)
            row("ELOCALITA") = Dato(19)
            row("ELUOGOATTINENZA") = Dato(39)
            row("EINDIRIZZO") = Dato(20)
            row("ECODICESTATO") = Dato(21)
            row("ENORESSHUMAKER") = Dato(32)
            row("EFRONTALIERE") = Dato(40)
            row("QUADROG") = Dato(22)
            row("QUADROH") = Dato(23)
            row("QUADROL") = Dato(35)
            row("DatoAnomalo") = Dato(24)
            row("ORDINEINTERNO") = Dato(25)
            row("NMODULIG") = Dato(26)
            row("NMODULIH") = Dato(27)
            row("NMODULIL") = Dato(36)
            row("TIPOINVIO") = Dato(28)
            row("PROTOCOLLO_SOST_ANN") = Dato(29)
            row("PROTOCOLLO") = Dato(30)
            row("FLAGCONFERMA") = Dato(38)
            ' CHEK is reset to False on every save, both new and edited.
            row("CHEK") = False
            row.EndEdit()

            ' Dato(23), Dato(22) and Dato(35) are the QUADROH, QUADROG and QUADROL flags. They
            ' decide which section records exist for this PROGRESSIVO.
            If Dato(23) Then
                CreaRecordH(NProgressivo, aModuloH)
            End If
            If Dato(22) Then
                CreaRecordG1(NProgressivo, aModuloG)
                CreaRecordG2(NProgressivo, aModuloG)
                CreaRecordG3(NProgressivo, aModuloG)
                CreaRecordG4(NProgressivo, aModuloG)
            End If
            If Dato(35) Then
                CreaRecordL(NProgressivo, aModuloL)
            End If


        Else
            ' In edit mode the D row is the one of aProgressivoInModifica, like the section records.
            ' Without it the method exits before any section record is touched.
            Dim selectedRows As DataRow() = dsD.Tables("D").Select("PROGRESSIVO=" & aProgressivoInModifica)
            If selectedRows.Length = 0 Then
                Exit Sub
            End If

            Dim Riga As DataRow = selectedRows(0)


            Riga.BeginEdit()
            Riga("CF") = Dato(1)
            Riga("COGNOME") = Dato(2)
            Riga("NOME") = Dato(3)
            Riga("SESSO") = Dato(4)
            Riga("DATANASCITA") = Dato(5)
            Riga("COMUNENASCITA") = Dato(6)
            Riga("PRNASCITA") = Dato(7)
            Riga("CATECORIEPARTICOLARI") = Dato(8)
            Riga("EVENTIECCEZ") = Dato(9)
            Riga("CASIDIESCLUSIONE") = Dato(10)
            Riga("STATOESTERO") = Dato(37)
            Riga("COMUNE2025") = Dato(11)
            Riga("PR2025") = Dato(12)
            Riga("CODICECOMUNE2025") = Dato(13)
            Riga("COMUNE2026") = Dato(14)
            Riga("PR2026") = Dato(15)
            Riga("CODICECOMUNE2026") = Dato(16)
            Riga("RCF") = Dato(17)
            Riga("ECF") = Dato(18)
            Riga("ELOCALITA") = Dato(19)
            Riga("ELUOGOATTINENZA") = Dato(39)
            Riga("EINDIRIZZO") = Dato(20)
            Riga("ECODICESTATO") = Dato(21)
            Riga("ENORESSHUMAKER") = Dato(32)
            Riga("EFRONTALIERE") = Dato(40)
            Riga("QUADROG") = Dato(22)
            Riga("QUADROH") = Dato(23)
            Riga("QUADROL") = Dato(35)
            Riga("DatoAnomalo") = Dato(24)
            Riga("ORDINEINTERNO") = Dato(25)
            Riga("NMODULIG") = Dato(26)
            Riga("NMODULIH") = Dato(27)
            Riga("NMODULIL") = Dato(36)
            Riga("TIPOINVIO") = Dato(28)
            Riga("PROTOCOLLO_SOST_ANN") = Dato(29)
            Riga("PROTOCOLLO") = Dato(30)
            Riga("FLAGCONFERMA") = Dato(38)

            Riga("CHEK") = False
            Riga.EndEdit()

            'Cancello e inserisco 
            If aModuloL <> 0 Then
                EliminaRecordL(NProgressivo, aModuloL)
            Else
                For Index = 1 To 100
                    EliminaRecordL(NProgressivo, Index)
                Next
            End If

            'Cancello e inserisco 
            If aModuloH <> 0 Then
                EliminaRecordH(NProgressivo, aModuloH)
            Else
                For Index = 1 To 100
                    EliminaRecordH(NProgressivo, Index)
                Next
            End If

            'Cancello e inserisco 
            If aModuloG <> 0 Then
                EliminaRecordG1(NProgressivo, aModuloG)
                EliminaRecordG2(NProgressivo, aModuloG)
                EliminaRecordG3(NProgressivo, aModuloG)
                EliminaRecordG4(NProgressivo, aModuloG)
            Else
                For Index = 1 To 100
                    EliminaRecordG1(NProgressivo, Index)
                    EliminaRecordG2(NProgressivo, Index)
                    EliminaRecordG3(NProgressivo, Index)
                    EliminaRecordG4(NProgressivo, Index)
                Next
            End If

            ' Records are recreated with the same module numbers passed in, including 0, and only
            ' for the sections whose flag is set. A section whose flag was turned off therefore
            ' ends up with no records.
            If Dato(23) Then
                CreaRecordH(NProgressivo, aModuloH)
            End If
            If Dato(22) Then
                CreaRecordG1(NProgressivo, aModuloG)
                CreaRecordG2(NProgressivo, aModuloG)
                CreaRecordG3(NProgressivo, aModuloG)
                CreaRecordG4(NProgressivo, aModuloG)
            End If
            If Dato(35) Then
                CreaRecordL(NProgressivo, aModuloL)
            End If

        End If
        ' Imports skip the anomaly label refresh and the timer, so a bulk import does not repeat
        ' them for every row.
        If DaImport = False Then
            AccendiLBLAnomalie()

            TimerAutoSalvataggio.Enabled = True
        End If

        Exit Sub


Errore:

        ' The form may have been disabled and a wait form shown by a caller, so both are restored
        ' before the error is reported.
        Me.Enabled = True
        If SplashScreenManagerAttesa.IsSplashFormVisible Then
            SplashScreenManagerAttesa.CloseWaitForm()
        End If
        ' Any reply other than "N" resumes at the statement after the failing one. "N" falls
        ' through to End, which terminates the whole application.
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " - AggiungiRiga", False) <> "N" Then
            Resume Next
        End If
        End
    End Sub


    ''' <summary>
    ''' Loads one grid row into Dato and the shared NPROG, QH, QG and QL. Any exception is
    ''' swallowed, so after a failed assignment the remaining entries and those four values are not
    ''' updated.
    ''' </summary>
    Private Sub RiempiDati(Riga As DataRowView)
        Try

            Dim aProgressivo As Long = 0
            ' Dato is emptied first, so values from a previously opened row cannot leak into this
            ' one.
            SvuotaDati(True, True, True, True)

            ' A null PROGRESSIVO becomes 0, which is then stored in NPROG.
            If IsDBNull(Riga("PROGRESSIVO")) = False Then
                aProgressivo = Riga("PROGRESSIVO")
            Else
                aProgressivo = 0
            End If


            ' Mirrors the column-to-index mapping used in AggiungiRiga. Columns other than the
            ' three handled below are copied without a null check.
            Dato(1) = Riga("CF")
            Dato(2) = Riga("COGNOME")
            Dato(3) = Riga("NOME")
            Dato(4) = Riga("SESSO")
            Dato(5) = Riga("DATANASCITA")
            Dato(6) = Riga("COMUNENASCITA")
            Dato(7) = Riga("PRNASCITA")
            Dato(8) = Riga("CATECORIEPARTICOLARI")
            Dato(9) = Riga("EVENTIECCEZ")
            Dato(10) = Riga("CASIDIESCLUSIONE")
            Dato(37) = Riga("STATOESTERO")
            Dato(11) = Riga("COMUNE2025")
            Dato(12) = Riga("PR2025")
            Dato(13) = Riga("CODICECOMUNE2025")
            Dato(14) = Riga("COMUNE2026")
            Dato(15) = Riga("PR2026")
            Dato(16) = Riga("CODICECOMUNE2026")
            Dato(17) = Riga("RCF")
            Dato(18) = Riga("ECF")
            Dato(19) = Riga("ELOCALITA")
            Dato(39) = Riga("ELUOGOATTINENZA")
            Dato(20) = Riga("EINDIRIZZO")
            Dato(21) = Riga("ECODICESTATO")
            Dato(32) = Riga("ENORESSHUMAKER")
            Dato(40) = Riga("EFRONTALIERE")
            Dato(22) = Riga("QUADROG")
            Dato(23) = Riga("QUADROH")
            Dato(35) = Riga("QUADROL")
            Dato(24) = Riga("DatoAnomalo")
            Dato(25) = Riga("ORDINEINTERNO")
            Dato(26) = Riga("NMODULIG")
            Dato(27) = Riga("NMODULIH")
            Dato(36) = Riga("NMODULIL")
            Dato(28) = Riga("TIPOINVIO")
            ' Null protocol fields get fixed defaults: "0" for PROTOCOLLO_SOST_ANN and "000000"
            ' for PROTOCOLLO. A null FLAGCONFERMA becomes False.
            If IsDBNull(Riga("PROTOCOLLO_SOST_ANN")) = False Then
                Dato(29) = Riga("PROTOCOLLO_SOST_ANN")
            Else
                Dato(29) = "0"
            End If
            If IsDBNull(Riga("PROTOCOLLO")) = False Then
                Dato(30) = Riga("PROTOCOLLO")
            Else
                Dato(30) = "000000"
            End If
            If IsDBNull(Riga("FLAGCONFERMA")) = False Then
                Dato(38) = Riga("FLAGCONFERMA")
            Else
                Dato(38) = False
            End If




            ' These are set only after every Dato entry has been copied without an exception.
            NPROG = aProgressivo
            QH = Dato(23)
            QG = Dato(22)
            QL = Dato(35)
        Catch ex As Exception

        End Try

    End Sub

    Private Sub tabModello_SelectedPageChanged(sender As Object, e As Navigation.SelectedPageChangedEventArgs) Handles tabModello.SelectedPageChanged
        ' Row commands are enabled only on the page at index 2, the third tab; every other page
        ' disables them.
        If tabModello.SelectedPageIndex = 2 Then
            AbilitaControlli(True)
        Else
            AbilitaControlli(False)
        End If
    End Sub

    Private Sub AbilitaControlli(Righe_1V_2F As Boolean)

        BarButtonItemRigoIns.Enabled = Righe_1V_2F
        ToolStripMenuItemNuovoRigo.Enabled = Righe_1V_2F
        BarButtonItemRigoEdit.Enabled = Righe_1V_2F
        ToolStripMenuItemModificaRigo.Enabled = Righe_1V_2F
        BarButtonItemRigoDel.Enabled = Righe_1V_2F
        ToolStripMenuItemEliminaRigo.Enabled = Righe_1V_2F
        BarButtonItemCancellaElenco.Enabled = Righe_1V_2F

    End Sub

    ''' <summary>
    ''' Deletes every D row and all their H, G1–G4 and L records, then empties the D table, while a
    ''' wait form is shown and the form is disabled.
    ''' </summary>
    Private Sub EliminaQuadro()

        On Error GoTo Errore

        SplashScreenManagerAttesa.ShowWaitForm()
        SplashScreenManagerAttesa.SetWaitFormCaption("Eliminazione quadro")
        SplashScreenManagerAttesa.SetWaitFormDescription("Attendere prego...")
        Me.Enabled = False


        Dim aProgressivo As Long = 0
        Dim aNModuloG As Long = 0
        Dim aNModuloH As Long = 0
        Dim aNModuloL As Long = 0
        If dsD.Tables("D").Rows.Count > 0 Then

            For i = 0 To dsD.Tables("D").Rows.Count - 1
                Dim Riga As DataRow = dsD.Tables("D").Rows(i)

                If IsDBNull(Riga("PROGRESSIVO")) = False Then
                    aProgressivo = Riga("PROGRESSIVO")
                Else
                    aProgressivo = 0
                End If
                ' Null module counts default to 1 here, so only module 1 of that section is
                ' deleted. EliminaRiga uses 100 instead.
                If IsDBNull(Riga("NMODULIG")) = False Then
                    aNModuloG = Riga("NMODULIG")
                Else
                    aNModuloG = 1
                End If

                If IsDBNull(Riga("NMODULIH")) = False Then
                    aNModuloH = Riga("NMODULIH")
                Else
                    aNModuloH = 1
                End If

                If IsDBNull(Riga("NMODULIL")) = False Then
                    aNModuloL = Riga("NMODULIL")
                Else
                    aNModuloL = 1
                End If

                'H
                For b = 1 To aNModuloH
                    EliminaRecordH(aProgressivo, b)
                Next

                'G
                For b = 1 To aNModuloG
                    EliminaRecordG1(aProgressivo, b)
                    EliminaRecordG2(aProgressivo, b)
                    EliminaRecordG3(aProgressivo, b)
                    EliminaRecordG4(aProgressivo, b)
                Next

                For b = 1 To aNModuloL
                    EliminaRecordL(aProgressivo, b)
                Next

            Next

            ' D rows are removed in one Clear after the loop, because deleting them one by one
            ' would shift the indices the loop reads.
            dsD.Tables("D").Clear()

        End If

        ' The anomaly details caption is emptied because no rows remain.
        stbPanelLeftAnamalieDettagli.Caption = ""


        ' The normal exit repeats the cleanup of the error path, so the form is never left
        ' disabled.
        Me.Enabled = True
        If SplashScreenManagerAttesa.IsSplashFormVisible Then
            SplashScreenManagerAttesa.CloseWaitForm()
        End If
        Exit Sub


Errore:

        Me.Enabled = True
        If SplashScreenManagerAttesa.IsSplashFormVisible Then
            SplashScreenManagerAttesa.CloseWaitForm()
        End If
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " - EliminaQuadro", False) <> "N" Then
            Resume Next
        End If
        End

    End Sub

    ''' <summary>
    ''' Deletes one row's section records for modules 1 to its stored counts, then the D row itself,
    ''' and refreshes the anomaly label and the timer.
    ''' </summary>
    Private Sub EliminaRiga(Riga As DataRowView)

        On Error GoTo Errore

        Dim aProgressivo As Long = 0
        ' A null module count defaults to 100, so every module from 1 to 100 is swept for that
        ' section.
        Dim aNModuloG As Long = 100
        Dim aNModuloH As Long = 100
        Dim aNModuloL As Long = 100

        If IsDBNull(Riga("PROGRESSIVO")) = False Then
            aProgressivo = Riga("PROGRESSIVO")
        Else
            aProgressivo = 0
        End If
        If IsDBNull(Riga("NMODULIG")) = False Then
            aNModuloG = Riga("NMODULIG")
        Else
            aNModuloG = 100
        End If

        If IsDBNull(Riga("NMODULIH")) = False Then
            aNModuloH = Riga("NMODULIH")
        Else
            aNModuloH = 100
        End If

        If IsDBNull(Riga("NMODULIL")) = False Then
            aNModuloL = Riga("NMODULIL")
        Else
            aNModuloL = 100
        End If
        'H
        For b = 1 To aNModuloH
            EliminaRecordH(aProgressivo, b)
        Next

        'G
        For b = 1 To aNModuloG
            EliminaRecordG1(aProgressivo, b)
            EliminaRecordG2(aProgressivo, b)
            EliminaRecordG3(aProgressivo, b)
            EliminaRecordG4(aProgressivo, b)
        Next

        For b = 1 To aNModuloL
            EliminaRecordL(aProgressivo, b)
        Next

        ' The D row is deleted only after its section records, while aProgressivo still identifies
        ' them.
        EliminaRecordD(aProgressivo)

        AccendiLBLAnomalie()

        TimerAutoSalvataggio.Enabled = True


        Exit Sub


Errore:

        Me.Enabled = True
        If SplashScreenManagerAttesa.IsSplashFormVisible Then
            SplashScreenManagerAttesa.CloseWaitForm()
        End If
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " - EliminaRiga", False) <> "N" Then
            Resume Next
        End If
        End

    End Sub

    Private Sub txtCTCF_KeyUp(sender As Object, e As KeyEventArgs) Handles txtCTCF.KeyUp
        ' When the first character typed matches the first character of lblCF, the box is filled
        ' with the whole lblCF text. Setting Text here also raises TextChanged, which marks lblCT.
        If Len(txtCTCF.Text) = 1 AndAlso Mid(txtCTCF.Text, 1, 1) = Mid(lblCF.Text, 1, 1) Then


            txtCTCF.Text = lblCF.Text

        End If
    End Sub

    Private Sub txtCTCF_TextChanged(sender As Object, e As EventArgs) Handles txtCTCF.TextChanged
        ' lblCT shows "X" whenever the box holds any non-blank text, and is cleared otherwise.
        If Trim(txtCTCF.Text) <> "" Then
            lblCT.Text = "X"
        Else
            lblCT.Text = ""
        End If
    End Sub


End Class
