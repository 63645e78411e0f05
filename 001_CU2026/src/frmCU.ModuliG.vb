' Manages the G modules linked to the record identified by ProgressivoCU: saving the module on
' screen, adding a new module and deleting one. Each module is held as four record sets, G1 to G4,
' in frmModello's datasets, keyed by PROGRESSIVO and MODULO, and every path here deletes, creates
' or renumbers all four together. The udNModuliG editor holds both the current module number
' (Value) and the module count (Maximum), so each button updates both. When no progressive exists
' yet, saving first adds a D row from the Dato array and takes its key from frmModello.
Imports ChilkatNet
Imports ControlliTelematici.basControlli
Imports DevExpress.Utils
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraScheduler
Imports ZallaFenGestioneErrore.basGestioneErrore
Imports ZallaFenUtility
Imports RegistrazioneCU2026.modRegistrazione
Imports SKeyLicenzaCU2026.KeyGenBasic
Partial Public Class frmCU
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Writes the module numbered udNModuliG.Value by deleting its G1–G4 rows and then calling the
    ''' four Crea methods. If the progressive is still 0, the D row is created in between so the new
    ''' G rows get a real key.
    ''' </summary>
    Private Sub SalvaG()

        On Error GoTo Errore

        frmModello.EliminaRecordG1(ProgressivoCU, udNModuliG.Value)
        frmModello.EliminaRecordG2(ProgressivoCU, udNModuliG.Value)
        frmModello.EliminaRecordG3(ProgressivoCU, udNModuliG.Value)
        frmModello.EliminaRecordG4(ProgressivoCU, udNModuliG.Value)

        ' A progressive of 0 means there is no D row yet, and the deletes above ran with key 0.
        ' ProgressivoLibero supplies the new key, which stays in ProgressivoCU for later calls.
        If ProgressivoCU = 0 Then   ' Muove i dati nel dataset D

            ProgressivoCU = frmModello.ProgressivoLibero
            Dim RigaD As System.Data.DataRow = frmModello.dsD.Tables("D").NewRow()
            frmModello.dsD.Tables("D").Rows.Add(RigaD)
            RigaD.BeginEdit()
            RigaD("PROGRESSIVO") = ProgressivoCU

            ' Columns are filled from Dato by fixed indices that do not follow column order; for
            ' example, STATOESTERO reads Dato(37). Adding a field means matching both the index
            ' and the column.
            RigaD("CF") = Dato(1)
            RigaD("COGNOME") = Dato(2)
            RigaD("NOME") = Dato(3)
            RigaD("SESSO") = Dato(4)
            RigaD("DATANASCITA") = Dato(5)
            RigaD("COMUNENASCITA") = Dato(6)
            RigaD("PRNASCITA") = Dato(7)
            RigaD("CATECORIEPARTICOLARI") = Dato(8)
            RigaD("EVENTIECCEZ") = Dato(9)
            RigaD("CASIDIESCLUSIONE") = Dato(10)
            RigaD("STATOESTERO") = Dato(37)
            RigaD("COMUNE2025") = Dato(11)
            RigaD("PR2025") = Dato(12)
            RigaD("CODICECOMUNE2025") = Dato(13)

            RigaD("COMUNE2026") = Dato(14)
            RigaD("PR2026") = Dato(15)
            RigaD("CODICECOMUNE2026") = Dato(16)
            RigaD("RCF") = Dato(17)
            RigaD("ECF") = Dato(18)
            RigaD("ELOCALITA") = Dato(19)
            RigaD("EINDIRIZZO") = Dato(20)
            RigaD("ECODICESTATO") = Dato(21)
            RigaD("ENORESSHUMAKER") = Dato(32)
            RigaD("QUADROG") = Dato(22)
            RigaD("QUADROH") = Dato(23)
            RigaD("QUADROL") = Dato(35)
            RigaD("DatoAnomalo") = Dato(24)
            RigaD("ORDINEINTERNO") = Dato(25)
            RigaD("NMODULIG") = Dato(26)
            RigaD("NMODULIH") = Dato(27)
            RigaD("NMODULIL") = Dato(36)
            RigaD("TIPOINVIO") = Dato(28)
            RigaD("PROTOCOLLO_SOST_ANN") = Dato(29)
            RigaD("PROTOCOLLO") = Dato(30)

            RigaD("FLAGCONFERMA") = Dato(38)
            RigaD("ELUOGOATTINENZA") = Dato(39)
            RigaD("EFRONTALIERE") = Dato(40)

            RigaD.EndEdit()
            Modifica = True
        End If

        frmModello.CreaRecordG1(ProgressivoCU, udNModuliG.Value)
        frmModello.CreaRecordG2(ProgressivoCU, udNModuliG.Value)
        frmModello.CreaRecordG3(ProgressivoCU, udNModuliG.Value)
        frmModello.CreaRecordG4(ProgressivoCU, udNModuliG.Value)

        Exit Sub

' On any error the cursor is reset. Unless GestioneERRORE answers "N", execution resumes after the
' failing statement, so later G sets may still be written after an earlier one fails.
Errore:
        Cursor.Current = Cursors.Default
        If GestioneERRORE(Err.Number, Err.Description, "SalvaG", False) <> "N" Then
            Resume Next
        End If
    End Sub

    Private Sub cmdNuovoModuloG_Click(sender As Object, e As EventArgs) Handles cmdNuovoModuloG.Click
        ' Maximum equals the module count, so with 100 modules no further module is added.
        If udNModuliG.Maximum = 100 Then
            MsgBox("Raggiunto numero massimo di moduli gestibili.", MsgBoxStyle.Exclamation, "Controllo")
            Exit Sub
        End If

        ' Data is validated and saved (main data first, then the G module on screen) before the
        ' editor moves to the new module.
        If ControllaDati() Then
            Salva()
            SalvaG()
            Modifica = True

            udNModuliG.Maximum = udNModuliG.Maximum + 1
            ' For example, with 3 modules, Maximum becomes 4 and Value moves to 4, the new module.
            udNModuliG.Value = udNModuliG.Maximum
        End If
    End Sub

    Private Sub cmdEliminaModuloG_Click(sender As Object, e As EventArgs) Handles cmdEliminaModuloG.Click

        On Error GoTo Errore

        ' Removes the four record sets of the module on screen. The steps below then close the gap
        ' in the numbering.
        frmModello.EliminaRecordG1(ProgressivoCU, udNModuliG.Value)
        frmModello.EliminaRecordG2(ProgressivoCU, udNModuliG.Value)
        frmModello.EliminaRecordG3(ProgressivoCU, udNModuliG.Value)
        frmModello.EliminaRecordG4(ProgressivoCU, udNModuliG.Value)

        ' Aggiorna il progressivo
        Dim DatiBinding1 As New BindingSource
        With DatiBinding1
            .DataSource = frmModello.dsG1
            .DataMember = "G1"
            ' The filter reads, for example, "PROGRESSIVO =7". The remaining rows are numbered
            ' 1..n in the order the filtered view lists them, so modules 1, 3 and 4 left after
            ' deleting 2 become 1, 2 and 3.
            .Filter = "PROGRESSIVO =" & ProgressivoCU & ""
            For i As Integer = 0 To .Count - 1
                Dim drv As DataRowView = .Item(i)
                drv.BeginEdit()
                drv("MODULO") = i + 1
                drv.EndEdit()
            Next i
        End With

        Dim DatiBinding2 As New BindingSource
        With DatiBinding2
            .DataSource = frmModello.dsG2
            .DataMember = "G2"
            .Filter = "PROGRESSIVO =" & ProgressivoCU & ""
            For i As Integer = 0 To .Count - 1
                Dim drv As DataRowView = DatiBinding2.Item(i)
                drv.BeginEdit()
                drv("MODULO") = i + 1
                drv.EndEdit()
            Next i
        End With

        ' G3 and G4 are renumbered the same way, so the four parts of each module stay together.
        For Each DatiBinding As BindingSource In {New BindingSource(frmModello.dsG3, "G3"), New BindingSource(frmModello.dsG4, "G4")}
            DatiBinding.Filter = "PROGRESSIVO =" & ProgressivoCU & ""
            For i As Integer = 0 To DatiBinding.Count - 1
                Dim drv As DataRowView = DatiBinding.Item(i)
                drv.BeginEdit()
                drv("MODULO") = i + 1
                drv.EndEdit()
            Next i
        Next

        ' The count drops by one but never below 1, and the editor lands on the last module. With
        ' 4 modules, deleting one leaves Maximum 3 and Value 3.
        If udNModuliG.Maximum > 1 Then
            udNModuliG.Maximum = udNModuliG.Maximum - 1
            udNModuliG.Value = udNModuliG.Maximum
        Else
            udNModuliG.Maximum = 1
            udNModuliG.Value = 1
        End If

        ' The handler is called directly, so it runs for the module now selected even when Value
        ' did not change, as when it stays at 1.
        udNModuliG_ValueChanged(Nothing, Nothing)

        Exit Sub
' Unlike SalvaG, an "N" answer here ends the whole application through End.
Errore:
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " - cmdEliminaModuloG_Click", False) <> "N" Then
            Resume Next
        Else
            End
        End If
    End Sub
End Class
