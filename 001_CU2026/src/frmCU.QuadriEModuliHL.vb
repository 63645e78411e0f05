' Handles part of the certification editing form. When the fiscal code field loses focus with a
' 16-character code, the handler fills in the empty birth fields and the sex. The G, H and L
' section checkboxes enable their tab pages and shortcut buttons, and each master checkbox clears
' and locks its twelve sub-options. The handlers also keep a computed difference field current and
' add or delete the numbered H and L modules. Those module commands share ProgressivoCU (0 until a
' D row exists), the Dato header array, the Modifica flag and the udNModuli spinners, whose
' Maximum is the module count and whose Value is the module on screen.
Imports ADODB
Imports System.Math
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars.Ribbon


Partial Public Class frmCU
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Acts only when the trimmed code is exactly 16 characters. Place, province and date are
    ''' filled only while empty, so values already typed are kept. The province is filled only on
    ''' the same pass that fills the place of birth.
    ''' </summary>
    Private Sub txtCF_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCF.LostFocus
        ' On error the cursor is reset and the form re-enabled. If GestioneERRORE returns anything
        ' other than "N", execution resumes at the next statement; otherwise End terminates the
        ' application.
        On Error GoTo myErr
        If Len(Trim(txtCF.Text)) = 16 Then
            If Trim(txtCOMUNENASCITA.Text) = "" Then
                txtCOMUNENASCITA.Text = ComuneNascitaDaCodiceFiscale(txtCF.Text)
                If Trim(txtPRNASCITA.Text) = "" Then txtPRNASCITA.Text = ProvinciaDaComune(txtCOMUNENASCITA.Text)
            End If
            If Trim(txtDATANASCITA.Text) = "" Then
                txtDATANASCITA.Text = DataNascitaDaCodiceFicale(txtCF.Text)
            End If
            ' Unlike the other fields, the sex is overwritten every time, whatever was selected
            ' before.
            cmbSESSO.EditValue = SessoDaCodiceFiscale(txtCF.Text)
        End If
Exit Sub
myErr:
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
        Me.Enabled = True
        If GestioneERRORE(Err.Number, Err.Description, Text + " txt01DettCF_TextChanged", False) <> "N" Then
            Resume Next
        Else
            End
        End If
    End Sub
    
    ''' <summary>
    ''' The tab page and its shortcut button follow the checkbox together, so a section cannot be
    ''' opened while unchecked; the H and L handlers below do the same.
    ''' </summary>
    Private Sub chkQuadroG_CheckedChanged(sender As Object, e As EventArgs) Handles chkQuadroG.CheckedChanged
        tabG.PageEnabled = chkQuadroG.Checked
        cmdQuadroG.Enabled = chkQuadroG.Checked
    End Sub

    Private Sub chkQuadroH_CheckedChanged(sender As Object, e As EventArgs) Handles chkQuadroH.CheckedChanged
        tabH.PageEnabled = chkQuadroH.Checked
        cmdQuadroH.Enabled = chkQuadroH.Checked
    End Sub

    Private Sub chkQuadroL_CheckedChanged(sender As Object, e As EventArgs) Handles chkQuadroL.CheckedChanged
        tabL.PageEnabled = chkQuadroL.Checked
        cmdQuadroL.Enabled = chkQuadroL.Checked
    End Sub

    ''' <summary>
    ''' Checking the master clears the twelve suboptions first and then disables them. Unchecking
    ''' only re-enables them, so earlier ticks are not restored.
    ''' </summary>
    Private Sub chkDC001007_CheckedChanged(sender As Object, e As EventArgs) Handles chkDC001007.CheckedChanged
        If chkDC001007.Checked Then
            'resetta altrimenti lascia attive le opzioni
            chkDC001008_1.Checked = False
            chkDC001008_2.Checked = False
            chkDC001008_3.Checked = False
            chkDC001008_4.Checked = False
            chkDC001008_5.Checked = False
            chkDC001008_6.Checked = False
            chkDC001008_7.Checked = False
            chkDC001008_8.Checked = False
            chkDC001008_9.Checked = False
            chkDC001008_10.Checked = False
            chkDC001008_11.Checked = False
            chkDC001008_12.Checked = False
        End If
        chkDC001008_1.Enabled = Not chkDC001007.Checked
        chkDC001008_2.Enabled = Not chkDC001007.Checked
        chkDC001008_3.Enabled = Not chkDC001007.Checked
        chkDC001008_4.Enabled = Not chkDC001007.Checked
        chkDC001008_5.Enabled = Not chkDC001007.Checked
        chkDC001008_6.Enabled = Not chkDC001007.Checked
        chkDC001008_7.Enabled = Not chkDC001007.Checked
        chkDC001008_8.Enabled = Not chkDC001007.Checked
        chkDC001008_9.Enabled = Not chkDC001007.Checked
        chkDC001008_10.Enabled = Not chkDC001007.Checked
        chkDC001008_11.Enabled = Not chkDC001007.Checked
        chkDC001008_12.Enabled = Not chkDC001007.Checked
    End Sub

    ''' <summary>
    ''' Same clear-then-lock rule as the previous master checkbox, applied to the 001050 group.
    ''' </summary>
    Private Sub chkDC001049_CheckedChanged(sender As Object, e As EventArgs) Handles chkDC001049.CheckedChanged
        If chkDC001049.Checked Then
            'resetta altrimenti lascia attive le opzioni
            chkDC001050_1.Checked = False
            chkDC001050_2.Checked = False
            chkDC001050_3.Checked = False
            chkDC001050_4.Checked = False
            chkDC001050_5.Checked = False
            chkDC001050_6.Checked = False
            chkDC001050_7.Checked = False
            chkDC001050_8.Checked = False
            chkDC001050_9.Checked = False
            chkDC001050_10.Checked = False
            chkDC001050_11.Checked = False
            chkDC001050_12.Checked = False
        End If
        chkDC001050_1.Enabled = Not chkDC001049.Checked
        chkDC001050_2.Enabled = Not chkDC001049.Checked
        chkDC001050_3.Enabled = Not chkDC001049.Checked
        chkDC001050_4.Enabled = Not chkDC001049.Checked
        chkDC001050_5.Enabled = Not chkDC001049.Checked
        chkDC001050_6.Enabled = Not chkDC001049.Checked
        chkDC001050_7.Enabled = Not chkDC001049.Checked
        chkDC001050_8.Enabled = Not chkDC001049.Checked
        chkDC001050_9.Enabled = Not chkDC001049.Checked
        chkDC001050_10.Enabled = Not chkDC001049.Checked
        chkDC001050_11.Enabled = Not chkDC001049.Checked
        chkDC001050_12.Enabled = Not chkDC001049.Checked
    End Sub

    ''' <summary>
    ''' Same clear-then-lock rule, applied to the 001038 group.
    ''' </summary>
    Private Sub chkDC001037_CheckedChanged(sender As Object, e As EventArgs) Handles chkDC001037.CheckedChanged
        If chkDC001037.Checked Then
            'resetta altrimenti lascia attive le opzioni
            chkDC001038_1.Checked = False
            chkDC001038_2.Checked = False
            chkDC001038_3.Checked = False
            chkDC001038_4.Checked = False
            chkDC001038_5.Checked = False
            chkDC001038_6.Checked = False
            chkDC001038_7.Checked = False
            chkDC001038_8.Checked = False
            chkDC001038_9.Checked = False
            chkDC001038_10.Checked = False
            chkDC001038_11.Checked = False
            chkDC001038_12.Checked = False
        End If
        chkDC001038_1.Enabled = Not chkDC001037.Checked
        chkDC001038_2.Enabled = Not chkDC001037.Checked
        chkDC001038_3.Enabled = Not chkDC001037.Checked
        chkDC001038_4.Enabled = Not chkDC001037.Checked
        chkDC001038_5.Enabled = Not chkDC001037.Checked
        chkDC001038_6.Enabled = Not chkDC001037.Checked
        chkDC001038_7.Enabled = Not chkDC001037.Checked
        chkDC001038_8.Enabled = Not chkDC001037.Checked
        chkDC001038_9.Enabled = Not chkDC001037.Checked
        chkDC001038_10.Enabled = Not chkDC001037.Checked
        chkDC001038_11.Enabled = Not chkDC001037.Checked
        chkDC001038_12.Enabled = Not chkDC001037.Checked
    End Sub

    Private Sub cmdCancel_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdCancel.ItemClick
        ' DefaultButton2 makes No the default answer; answering No leaves the form open with its
        ' edits intact.
        If MsgBox("Annullare le modifiche in corso?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2 , "Annulla") = MsgBoxResult.No Then Exit Sub
        ' The first element of the shared Dato array is cleared before the form is closed and
        ' disposed.
        Dato(0) = ""
        Me.Close()
        Me.Dispose()
    End Sub
    
    ''' <summary>
    ''' Opens the section tab and always resets its inner tabs to the first page; H and L below work
    ''' the same way.
    ''' </summary>
    Private Sub cmdQuadroG_Click(sender As Object, e As EventArgs) Handles cmdQuadroG.Click
        tabCertificazione.SelectedTabPage = tabG
        UiTabPageG.SelectedTabPage = UiTabPageG1
    End Sub

    Private Sub cmdQuadroH_Click(sender As Object, e As EventArgs) Handles cmdQuadroH.Click
        tabCertificazione.SelectedTabPage = tabH
        UiTabPageH.SelectedTabPage = UiTabPageH1
    End Sub

    Private Sub cmdQuadroL_Click(sender As Object, e As EventArgs) Handles cmdQuadroL.Click
        tabCertificazione.SelectedTabPage = tabL
        UiTabPageL.SelectedTabPage = UiTabPageL1
    End Sub

    ''' <summary>
    ''' One handler for three KeyUp events recomputes 008 = 004 - 005 - 007 with two decimals. For
    ''' example, 1000, 200 and 50 give 750, shown as 750 with two decimal places in the regional
    ''' format.
    ''' </summary>
    Private Sub txtAU00100457_KeyUp(sender As Object, e As KeyEventArgs) Handles txtAU001004.KeyUp, txtAU001005.KeyUp, txtAU001007.KeyUp
        txtAU001008.Text = FormatNumber(CDecVS(txtAU001004.Text) - CDecVS(txtAU001005.Text) - CDecVS(txtAU001007.Text), 2)
    End Sub

    ''' <summary>
    ''' Saves the displayed L module: its records are deleted, the D header row is created if
    ''' needed, and the records are recreated for the same module number.
    ''' </summary>
    Private Sub SalvaL()
        On Error GoTo myErr
        Dim rl As DataRow
        ' Runs before the new-entry check, so for a new entry it is called with ProgressivoCU
        ' still 0.
        frmModello.EliminaRecordL(ProgressivoCU, CLng(udNModuliL.Value))
        If ProgressivoCU = 0 Then 'nuovo
            ' Assigning ProgressivoCU here means CreaRecordL and any later save use this number
            ' and skip this branch.
            ProgressivoCU = frmModello.ProgressivoLibero
            rl = frmModello.dsD.Tables("D").NewRow
            frmModello.dsD.Tables("D").Rows.Add(rl)
            rl.BeginEdit()
            ' Dato indices do not follow column order, for example STATOESTERO from 37 and
            ' NMODULIL from 36. They must stay in step with wherever Dato is filled.
            rl.Item("PROGRESSIVO") = ProgressivoCU : rl.Item("CF") = Dato(1) : rl.Item("COGNOME") = Dato(2) : rl.Item("NOME") = Dato(3)
            rl.Item("SESSO") = Dato(4) : rl.Item("DATANASCITA") = Dato(5) : rl.Item("COMUNENASCITA") = Dato(6) : rl.Item("PRNASCITA") = Dato(7)
            rl.Item("CATECORIEPARTICOLARI") = Dato(8) : rl.Item("EVENTIECCEZ") = Dato(9) : rl.Item("CASIDIESCLUSIONE") = Dato(10)
            rl.Item("STATOESTERO") = Dato(37)
            rl.Item("COMUNE2025") = Dato(11) : rl.Item("PR2025") = Dato(12) : rl.Item("CODICECOMUNE2025") = Dato(13)
            rl.Item("COMUNE2026") = Dato(14) : rl.Item("PR2026") = Dato(15) : rl.Item("CODICECOMUNE2026") = Dato(16)
            rl.Item("RCF") = Dato(17) : rl.Item("ECF") = Dato(18) : rl.Item("ELOCALITA") = Dato(19)
            rl.Item("EINDIRIZZO") = Dato(20) : rl.Item("ECODICESTATO") = Dato(21) : rl.Item("ENORESSHUMAKER") = Dato(32)
            rl.Item("QUADROG") = Dato(22) : rl.Item("QUADROH") = Dato(23) : rl.Item("QUADROL") = Dato(35)
            rl.Item("DatoAnomalo") = Dato(24)
            rl.Item("ORDINEINTERNO") = Dato(25) : rl.Item("NMODULIG") = Dato(26) : rl.Item("NMODULIH") = Dato(27) : rl.Item("NMODULIL") = Dato(36)
            rl.Item("TIPOINVIO") = Dato(28)
            rl.Item("PROTOCOLLO_SOST_ANN") = Dato(29) : rl.Item("PROTOCOLLO") = Dato(30)
            rl.Item("FLAGCONFERMA") = Dato(38)
            rl.Item("ELUOGOATTINENZA") = Dato(39) : rl.Item("EFRONTALIERE") = Dato(40)
            rl.EndEdit()
            Modifica = True
        End If 'If ProgressivoCU = 0 Then 'nuovo
        ' Recreated with the possibly new ProgressivoCU and the module number shown in the
        ' spinner.
        frmModello.CreaRecordL(ProgressivoCU, CLng(udNModuliL.Value))
        Exit Sub
' Unlike the LostFocus handler, an "N" answer here just leaves the sub instead of ending the
' application.
myErr:
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
        If GestioneERRORE(Err.Number, Err.Description, "SalvaL", False) <> "N" Then
            Resume Next
        End If
    End Sub

    ''' <summary>
    ''' Mirror of SalvaL for the H tables, with the same order: delete, create the D row when
    ''' ProgressivoCU is 0, then recreate.
    ''' </summary>
    Private Sub SalvaH()
        On Error GoTo myErr
        Dim rh As DataRow
        frmModello.EliminaRecordH(ProgressivoCU, CLng(udNModuliH.Value))
        If ProgressivoCU = 0 Then 'nuovo
            ProgressivoCU = frmModello.ProgressivoLibero
            rh = frmModello.dsD.Tables("D").NewRow
            frmModello.dsD.Tables("D").Rows.Add(rh)
            rh.BeginEdit()
            rh.Item("PROGRESSIVO") = ProgressivoCU : rh.Item("CF") = Dato(1) : rh.Item("COGNOME") = Dato(2) : rh.Item("NOME") = Dato(3)
            rh.Item("SESSO") = Dato(4) : rh.Item("DATANASCITA") = Dato(5) : rh.Item("COMUNENASCITA") = Dato(6) : rh.Item("PRNASCITA") = Dato(7)
            rh.Item("CATECORIEPARTICOLARI") = Dato(8) : rh.Item("EVENTIECCEZ") = Dato(9) : rh.Item("CASIDIESCLUSIONE") = Dato(10)
            rh.Item("STATOESTERO") = Dato(37)
            rh.Item("COMUNE2025") = Dato(11) : rh.Item("PR2025") = Dato(12) : rh.Item("CODICECOMUNE2025") = Dato(13)
            rh.Item("COMUNE2026") = Dato(14) : rh.Item("PR2026") = Dato(15) : rh.Item("CODICECOMUNE2026") = Dato(16)
            rh.Item("RCF") = Dato(17) : rh.Item("ECF") = Dato(18) : rh.Item("ELOCALITA") = Dato(19)
            rh.Item("EINDIRIZZO") = Dato(20) : rh.Item("ECODICESTATO") = Dato(21) : rh.Item("ENORESSHUMAKER") = Dato(32)
            rh.Item("QUADROG") = Dato(22) : rh.Item("QUADROH") = Dato(23) : rh.Item("QUADROL") = Dato(35)
            rh.Item("DatoAnomalo") = Dato(24)
            rh.Item("ORDINEINTERNO") = Dato(25) : rh.Item("NMODULIG") = Dato(26) : rh.Item("NMODULIH") = Dato(27) : rh.Item("NMODULIL") = Dato(36)
            rh.Item("TIPOINVIO") = Dato(28)
            rh.Item("PROTOCOLLO_SOST_ANN") = Dato(29) : rh.Item("PROTOCOLLO") = Dato(30)
            rh.Item("FLAGCONFERMA") = Dato(38)
            rh.Item("ELUOGOATTINENZA") = Dato(39) : rh.Item("EFRONTALIERE") = Dato(40)
            rh.EndEdit()
            Modifica = True
        End If 'If ProgressivoCU = 0 Then 'nuovo
        frmModello.CreaRecordH(ProgressivoCU, CLng(udNModuliH.Value))
        Exit Sub
myErr:
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
        If GestioneERRORE(Err.Number, Err.Description, "SalvaH", False) <> "N" Then
            Resume Next
        End If
    End Sub

    Private Sub cmdNuovoModuloH_Click(sender As Object, e As EventArgs) Handles cmdNuovoModuloH.Click
        ' Refuses once the spinner Maximum is 100.
        If udNModuliH.Maximum = 100 Then
            MsgBox("Raggiunto numero massimo di moduli gestibili.", MsgBoxStyle.Exclamation, "Controllo")
            Exit Sub
        End If
        ' Nothing is saved or added if ControllaDati fails. Salva runs before SalvaH, so the H
        ' records are rebuilt for the module on screen before advancing.
        If Not ControllaDati() Then Exit Sub 'controlla dati impostati...
        Salva()
        SalvaH()
        Modifica = True
        ' With Maximum 3, the current module is saved, then Maximum becomes 4 and the spinner
        ' moves to the new module 4.
        udNModuliH.Maximum = udNModuliH.Maximum + 1
        udNModuliH.Value = udNModuliH.Maximum
    End Sub

    ''' <summary>
    ''' Deletes the records of the module on screen, then renumbers the remaining H rows of this
    ''' ProgressivoCU so MODULO stays contiguous from 1.
    ''' </summary>
    Private Sub cmdEliminaModuloH_Click(sender As Object, e As EventArgs) Handles cmdEliminaModuloH.Click
        On Error GoTo myErr
        Dim rh As DataRowView
        Dim b As New BindingSource
        Dim I As Integer
        frmModello.EliminaRecordH(ProgressivoCU, CLng(udNModuliH.Value))
        b.DataSource = frmModello.dsH
        b.DataMember = "H"
        ' The filter is built by concatenating the numeric ProgressivoCU into the expression.
        b.Filter = "PROGRESSIVO =" & ProgressivoCU & ""
        ' MODULO is assigned 1..n in the order the binding source lists the rows. If the rows are
        ' listed as 1 and 3, they become 1 and 2.
        For I = 0 To b.Count - 1
            rh = b.Item(I)
            rh.BeginEdit()
            rh.Item("MODULO") = I + 1
            rh.EndEdit()
        Next
        ' The module count drops by one but never below 1, and the spinner moves to the last
        ' module. For example, Maximum 3 becomes 2 with Value 2, while Maximum 1 stays 1.
        If udNModuliH.Maximum > 1 Then
            udNModuliH.Maximum = udNModuliH.Maximum - 1
            udNModuliH.Value = udNModuliH.Maximum
        Else
            udNModuliH.Maximum = 1
            udNModuliH.Value = 1
        End If
        ' The handler is called directly with Nothing for both arguments, so it must not depend on
        ' sender or e.
        udNModuliH_ValueChanged(Nothing, Nothing)
        Exit Sub
' An "N" answer from GestioneERRORE reaches End and terminates the application; any other answer
' resumes at the next statement.
myErr:
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " - cmdEliminaModuloH_Click", False) <> "N" Then Resume Next
        End
    End Sub

    Private Sub cmdNuovoModuloL_Click(sender As Object, e As EventArgs) Handles cmdNuovoModuloL.Click
        ' Same limit of 100 as the H modules.
        If udNModuliL.Maximum = 100 Then
            MsgBox("Raggiunto numero massimo di moduli gestibili.", MsgBoxStyle.Exclamation, "Controllo")
            Exit Sub
        End If
        ' Same order as for H: validate, save the header, rebuild the displayed L module, then
        ' advance the spinner to the new last module.
        If Not ControllaDati() Then Exit Sub 'controlla dati impostati...
        Salva()
        SalvaL()
        Modifica = True
        udNModuliL.Maximum = udNModuliL.Maximum + 1
        udNModuliL.Value = udNModuliL.Maximum
    End Sub

    ''' <summary>
    ''' Mirror of the H deletion for the L table: delete, renumber MODULO from 1, shrink the spinner
    ''' to at least 1, then refresh.
    ''' </summary>
    Private Sub cmdEliminaModuloL_Click(sender As Object, e As EventArgs) Handles cmdEliminaModuloL.Click
        On Error GoTo myErr
        Dim rl As DataRowView
        Dim b As New BindingSource
        Dim I As Integer
        ' Deletion uses the module number on screen before any renumbering takes place.
        frmModello.EliminaRecordL(ProgressivoCU, CLng(udNModuliL.Value))
        b.DataSource = frmModello.dsL
        b.DataMember = "L"
        b.Filter = "PROGRESSIVO =" & ProgressivoCU & ""
        For I = 0 To b.Count - 1
            rl = b.Item(I)
            rl.BeginEdit()
            rl.Item("MODULO") = I + 1
            rl.EndEdit()
        Next
        If udNModuliL.Maximum > 1 Then
            udNModuliL.Maximum = udNModuliL.Maximum - 1
            udNModuliL.Value = udNModuliL.Maximum
        Else
            udNModuliL.Maximum = 1
            udNModuliL.Value = 1
        End If
        ' The handler is called directly with Nothing arguments, as in the H case.
        udNModuliL_ValueChanged(Nothing, Nothing)
        Exit Sub
myErr:
        ' As for H, "N" terminates the application through End.
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " - cmdEliminaModuloL_Click", False) <> "N" Then Resume Next
        End
    End Sub
End Class
