Imports System.Windows.Forms
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports ADODB
Imports System.Runtime.InteropServices
Imports System.Web.UI
Imports ChilkatDotNet48

Imports System.Data.SqlClient
Imports DevExpress.XtraScheduler
Imports RegistrazioneCU2026
Imports DevExpress.XtraEditors.Repository
Imports DllStampaModelloDev
Imports CU2026.frmProgramma

Partial Public Class frmCU
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm



    ''' <summary>
    ''' Checks the whole certificate before saving and returns True when the save may go ahead. The
    ''' checks run in a fixed order and stop at the first one that fails. Most are warnings: they
    ''' ask Yes/No, and on Yes they only set DatoAnomaloDettagli, so the record is saved but marked
    ''' anomalous. A few checks block outright: the empty fiscal code and everything in the rental
    ''' section. These show a message and always return False. On every stop the owning tab and
    ''' sub-tab are selected before Focus is called, because a control on a hidden page cannot take
    ''' focus.
    ''' </summary>
    Private Function ControllaDati() As Boolean
        ' The result starts as True and is replaced by False only where the user answers No or a
        ' blocking message is shown. An accepted warning leaves it True, so the caller still saves
        ' the record, which DatoAnomaloDettagli then marks as anomalous. The function therefore
        ' gives three outcomes: clean, saved with anomalies, or not saved.
        ControllaDati = True
        ' Cleared on every call, so an anomaly accepted in an earlier attempt does not stick to a
        ' record the user has since corrected. Below, it only ever goes from False to True.
        DatoAnomaloDettagli = False
        ' Any runtime error inside the checks jumps to ControllaDati_Err. The handler can resume
        ' at the next statement, so the remaining checks still run. The return value then stays at
        ' whatever it was when the error hit, normally True.
        On Error GoTo ControllaDati_Err

        ControllaDati = True


        ' Trim makes a code made only of spaces count as empty, so the blocking message also
        ' covers a box that looks filled but holds nothing but blanks.
        If Trim(txtCF.Text) = "" Then
            ' The only recipient check that blocks outright. A certificate cannot be saved without
            ' a fiscal code, whatever the user answers.
            tabCertificazione.SelectedTabPage = tabPercipiente
            ' The box has only an OK button and its reply is not read, so this stop cannot be
            ' overridden. The recipient page was selected just before it, so the message opens
            ' over the page that holds the empty field.
            MsgBox("Campo 1 - Codice Fiscale obbligatorio.", vbExclamation, "Controllo")
            txtCF.Focus()
            ' False tells the caller not to save. Exit Function skips every later check, so one
            ' attempt reports only the first problem found, and the user meets the next one on the
            ' following attempt.
            ControllaDati = False
            Exit Function
        Else

            ' An all-numeric code is validated as an Italian VAT number (country "IT"); anything
            ' else is validated as a personal fiscal code. Both branches show the same message and
            ' offer the same choice.
            If IsNumeric(txtCF.Text) = False Then
                ' CheckCodFiscale trims and upper-cases its own copy, so lower case or surrounding
                ' spaces do not fail it. Text that is not numeric cannot take its 11-digit
                ' shortcut, so anything that is not 16 characters with the right layout and check
                ' letter reaches this warning.
                If basCheckCFPIVA.CheckCodFiscale(txtCF.Text) = False Then
                    ' vbDefaultButton2 makes No the default answer, so pressing Enter on a warning
                    ' blocks the save instead of accepting doubtful data. Every warning below
                    ' follows this pattern.
                    If MsgBox("Campo 1 - Codice fiscale formalmente errato. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                        ' On No the recipient page is selected again, whatever tab the user was on
                        ' when saving, because the field that failed may be on a page other than
                        ' the one on view.
                        tabCertificazione.SelectedTabPage = tabPercipiente
                        txtCF.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        ' Yes only raises the flag and the checks go on. Several warnings can
                        ' therefore be accepted in one attempt, and they all end in this same
                        ' single flag, which does not record which fields were doubtful.
                        DatoAnomaloDettagli = True
                    End If
                End If
            Else
                ' IsNumeric also accepts texts that are not plain digits, such as a padded number.
                ' CheckPartitaIVA trims and then demands exactly 11 digits. Example: for
                ' 1234567890 the odd places give 1+3+5+7+9 = 25, the even places doubled (less 9
                ' over 9) give 4+8+3+7+0 = 22, total 47, so the check digit is (10 - 7) mod 10 =
                ' 3: 12345678903 passes and 12345678901 warns.
                If basCheckCFPIVA.CheckPartitaIVA(txtCF.Text, "IT") = False Then
                    If MsgBox("Campo 1 - Codice fiscale formalmente errato. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                        tabCertificazione.SelectedTabPage = tabPercipiente
                        txtCF.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If
            End If

        End If

        ' Surname or company name is only a warning, unlike the fiscal code above.
        If Trim(txtCOGNOME.Text) = "" Then
            ' No returns False with focus on the surname box. Yes raises the flag, and the run
            ' goes on to the holder's data below, which depend on the code's length rather than on
            ' this field.
            If MsgBox("Campo 2 - Cognome o Denominazione obbligatorio. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                tabCertificazione.SelectedTabPage = tabPercipiente
                txtCOGNOME.Focus()
                ControllaDati = False
                Exit Function
            Else
                DatoAnomaloDettagli = True
            End If
        End If

        ' Name, sex and birth data are required only when the trimmed code is 16 characters long,
        ' which is a natural person's code. A code of any other length, such as an 11-digit VAT
        ' number, skips them. This applies even if the user accepted a failed format check above.
        If Len(Trim(txtCF.Text)) = 16 Then

            If Trim(txtNOME.Text) = "" Then
                If MsgBox("Campo 3 - Nome obbligatorio. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                    tabCertificazione.SelectedTabPage = tabPercipiente
                    txtNOME.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

            If Trim(txtNOME.Text) = "" Then
                If MsgBox("Campo 3 - Nome obbligatorio. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                    tabCertificazione.SelectedTabPage = tabPercipiente
                    txtNOME.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

            ' EditValue is an Object, so this comparison is late bound. VB treats Nothing as an
            ' empty string when the other side is a string, so both an unset combo and an
            ' empty-string value make this test true.
            If cmbSESSO.EditValue = Nothing Then
                If MsgBox("Campo 4 - Sesso obbligatorio. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                    tabCertificazione.SelectedTabPage = tabPercipiente
                    cmbSESSO.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

            ' This literal is the empty input mask of the date editor, so an untouched field
            ' counts as missing, the same as a blank one.
            If txtDATANASCITA.Text = "__/__/____" Then
                ' These date tests read Text, not EditValue, so what counts is the string the
                ' editor displays, mask characters included.
                If MsgBox("Campo 5 - Data nascita obbligatorio. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                    tabCertificazione.SelectedTabPage = tabPercipiente
                    txtDATANASCITA.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If


            ' This catches a blank text, which the test above misses because it compares the exact
            ' mask string.
            If Trim(txtDATANASCITA.Text) = "" Then
                If MsgBox("Campo 5 - Data nascita obbligatorio. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                    tabCertificazione.SelectedTabPage = tabPercipiente
                    txtDATANASCITA.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

            ' IsDate follows the current culture. The GG/MM/AAAA order in the message therefore
            ' matches only under an Italian-style date setting.
            If IsDate(txtDATANASCITA.Text) = False Then
                ' A missing date fails one of the two emptiness tests and also fails IsDate here,
                ' so a user who answers Yes to the first prompt is asked once more about the same
                ' field before the run goes on.
                If MsgBox("Campo 5 - Formato data nascita errato (formato corretto GG/MM/AAAA). Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                    tabCertificazione.SelectedTabPage = tabPercipiente
                    txtDATANASCITA.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

            ' Birthplace and province close the natural-person block. They are checked only for
            ' presence, not against the fiscal code.
            If Trim(txtCOMUNENASCITA.Text) = "" Then
                If MsgBox("Campo 6 - Comune nascita obbligatorio. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                    tabCertificazione.SelectedTabPage = tabPercipiente
                    txtCOMUNENASCITA.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

            ' The province is tested on its own and is not derived from the comune, so either box
            ' can be empty while the other is filled, and each then gets its own prompt.
            If Trim(txtPRNASCITA.Text) = "" Then
                If MsgBox("Campo 7 - Provincia di nascita obbligatorio. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                    tabCertificazione.SelectedTabPage = tabPercipiente
                    txtPRNASCITA.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If
        End If

        ' This block reads employee field 21 without looking at chkQuadroG. An amount left in that
        ' box therefore starts the residence checks even when the employee section is not ticked.
        If CDecVS(txtDB001021.Text) <> 0 Then
            ' The comparison is late bound: an unset combo compares as an empty string, which
            ' differs from both "Z" and "Z1". A recipient with no special category at all
            ' therefore needs fields 20 to 22 once field 21 holds an amount.
            If cmbCATECORIEPARTICOLARI.EditValue <> "Z" Then
                If cmbCATECORIEPARTICOLARI.EditValue <> "Z1" Then

                    '20
                    If Trim(txtCOMUNE2025.Text) = "" Then
                        ' Fields 20 to 22 are asked in order. A No on any one stops the run with
                        ' focus on that box, so the remaining ones are not looked at until the
                        ' next attempt.
                        If MsgBox("Campo 20 - Comune obbligatorio. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                            tabCertificazione.SelectedTabPage = tabPercipiente
                            txtCOMUNE2025.Focus()
                            ControllaDati = False
                            Exit Function
                        Else
                            DatoAnomaloDettagli = True
                        End If
                    End If

                    '21
                    If Trim(txtPR2025.Text) = "" Then
                        ' Trim makes a province of spaces count as missing. The two letters are
                        ' not checked against the comune in field 20.
                        If MsgBox("Campo 21 - Provincia obbligatorio. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                            tabCertificazione.SelectedTabPage = tabPercipiente
                            txtPR2025.Focus()
                            ControllaDati = False
                            Exit Function
                        Else
                            DatoAnomaloDettagli = True
                        End If
                    End If

                    '22
                    If Trim(txtCODICECOMUNE2025.Text) = "" Then
                        ' Only presence is tested. The code is not compared with the comune or the
                        ' province, so a code for another comune passes.
                        If MsgBox("Campo 22 - Codice Comune obbligatorio. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                            tabCertificazione.SelectedTabPage = tabPercipiente
                            txtCODICECOMUNE2025.Focus()
                            ControllaDati = False
                            Exit Function
                        Else
                            DatoAnomaloDettagli = True
                        End If
                    End If

                End If
            End If
        End If

        ' When the self-employed section is present and its field 1 is "N", recipient fields 20 to
        ' 22 and 24 to 26 must be filled.
        If chkQuadroH.Checked = True Then
            ' The value is compared as text, so only exactly "N" starts these checks. Fields 20 to
            ' 22 may already have been asked about in the block above; a user who said Yes there
            ' meets the same prompt again here, and on Yes the flag is simply set again.
            If cmbAU001001.EditValue = "N" Then
                '20
                If Trim(txtCOMUNE2025.Text) = "" Then
                    If MsgBox("Campo 20 - Comune obbligatorio. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                        tabCertificazione.SelectedTabPage = tabPercipiente
                        txtCOMUNE2025.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If

                '21
                If Trim(txtPR2025.Text) = "" Then
                    If MsgBox("Campo 21 - Provincia obbligatorio. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                        tabCertificazione.SelectedTabPage = tabPercipiente
                        txtPR2025.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If

                '22
                If Trim(txtCODICECOMUNE2025.Text) = "" Then
                    If MsgBox("Campo 22 - Codice Comune obbligatorio. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                        tabCertificazione.SelectedTabPage = tabPercipiente
                        txtCODICECOMUNE2025.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If

                '24

                If Trim(txtCOMUNE2026.Text) = "" Then
                    ' Fields 24 to 26 form the second address set. They are checked only on this
                    ' self-employed path, never on the employee path above.
                    If MsgBox("Campo 24 - Comune obbligatorio. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                        tabCertificazione.SelectedTabPage = tabPercipiente
                        txtCOMUNE2026.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If

                '25
                If Trim(txtPR2026.Text) = "" Then
                    If MsgBox("Campo 24 - Provincia obbligatorio. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                        tabCertificazione.SelectedTabPage = tabPercipiente
                        txtPR2026.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If

                '26
                If Trim(txtCODICECOMUNE2026.Text) = "" Then
                    If MsgBox("Campo 25 - Codice Comune obbligatorio. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                        tabCertificazione.SelectedTabPage = tabPercipiente
                        txtCODICECOMUNE2026.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If


            End If

        End If

        ' Field 30 is optional. When filled, it goes through the same numeric/alphanumeric split
        ' as field 1.
        If Trim(txtRCF.Text) <> "" Then

            ' IsNumeric chooses the rule as for field 1, so an all-digit code here is validated as
            ' an Italian VAT number and any other text as a personal fiscal code.
            If IsNumeric(txtRCF.Text) = False Then
                If basCheckCFPIVA.CheckCodFiscale(txtRCF.Text) = False Then
                    If MsgBox("Campo 30 - Codice fiscale formalmente errato. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                        tabCertificazione.SelectedTabPage = tabPercipiente
                        txtRCF.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If
            Else
                If basCheckCFPIVA.CheckPartitaIVA(txtRCF.Text, "IT") = False Then
                    If MsgBox("Campo 30 - Codice fiscale formalmente errato. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                        tabCertificazione.SelectedTabPage = tabPercipiente
                        txtRCF.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If
            End If

        End If

        ' The foreign state code is required only when a foreign fiscal code has been typed. No
        ' selection counts as missing.
        If Trim(txtECF.Text) <> "" Then
            ' The comparison is late bound, so an unset combo or an empty-string value counts as
            ' missing. The foreign fiscal code itself is not validated in any way, only its
            ' presence is read.
            If cmbECODICESTATO.EditValue = Nothing Then
                If MsgBox("Campo 43 - Codice stato estero obbligatorio. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                    tabCertificazione.SelectedTabPage = tabPercipiente
                    cmbECODICESTATO.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If
        End If

        ' For any TipoModello other than "0", both protocol numbers are required. Each one is
        ' tested twice because the two tests catch different input. "00000000000000000" has the 17
        ' characters but a value of 0, while "123" is nonzero but too short.
        If TipoModello <> "0" Then

            If CDblVS(txtPROTOCOLLO_SOST_ANN.Text) = 0 Then
                If MsgBox("Campo protocollo telematico non corretto. Previsti 17 numeri. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                    tabCertificazione.SelectedTabPage = tabPercipiente
                    txtPROTOCOLLO_SOST_ANN.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If
            ' Len counts every character of Text with no Trim. A space before or after the 17
            ' digits makes the length 18 and warns, even though the value test above passed.
            If Len(txtPROTOCOLLO_SOST_ANN.Text) <> 17 Then
                If MsgBox("Campo protocollo telematico non corretto. Previsti 17 numeri. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                    tabCertificazione.SelectedTabPage = tabPercipiente
                    txtPROTOCOLLO_SOST_ANN.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If

            End If

            ' The six-digit protocol gets the same pair of tests as the 17-digit one, value first
            ' and length second, so one bad entry can give two prompts in turn.
            If CDblVS(txtPROTOCOLLO.Text) = 0 Then
                If MsgBox("Campo protocollo non corretto. Previsti 6 numeri. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                    tabCertificazione.SelectedTabPage = tabPercipiente
                    txtPROTOCOLLO.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If
            ' Length counts characters, so leading zeros are kept: "000123" passes while "123"
            ' warns.
            If Len(txtPROTOCOLLO.Text) <> 6 Then
                If MsgBox("Campo protocollo non corretto. Previsti 6 numeri. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                    tabCertificazione.SelectedTabPage = tabPercipiente
                    txtPROTOCOLLO.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If

            End If

        End If

        ' Everything up to the end of this If concerns the employee section and runs only when
        ' that section is ticked.
        If chkQuadroG.Checked = True Then

            ' Days in fields 6 and 7 together may reach 365 but not 366. For example, 200 + 165
            ' passes and 200 + 166 warns.
            If CIntVS(txtDB001006.Text) + CIntVS(txtDB001007.Text) >= 366 Then
                If MsgBox("La somma dei campi 6 e 7  non può superare 365. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                    tabCertificazione.SelectedTabPage = tabG
                    UiTabPageG.SelectedTabPage = UiTabPageG1
                    ' Focus goes to field 6 even when field 7 holds the larger number, since the
                    ' rule is on the sum of both.
                    txtDB001006.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

            ' Presence tests on groups of amounts add the fields up and treat the group as filled
            ' when the sum is nonzero. This relies on the amounts being non-negative. Here, date 8
            ' is required as soon as any of amounts 1, 2 or 3 is present.
            If txtDB001008.Text = "" Then
                ' The date is tested as raw text with no Trim, so a box holding only a space
                ' counts as filled here. Example: amounts 1 = 0, 2 = 0 and 3 = 5,000 with an empty
                ' date warn.
                If (CDecVS(txtDB001001.Text) + CDecVS(txtDB001002.Text) + CDecVS(txtDB001003.Text)) <> 0 Then
                    If MsgBox("Campo 8 Data inizio obbligatorio se compilato il Campo 1, 2 o 3. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                        tabCertificazione.SelectedTabPage = tabG
                        UiTabPageG.SelectedTabPage = UiTabPageG1
                        txtDB001008.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If
            End If

            ' Field 4 on its own also requires date 8, with its own message.
            If txtDB001008.Text = "" Then
                ' This is a separate test, so field 4 alone gets a message that names it. When
                ' fields 1 and 4 are both filled and the date is empty, a Yes to the first prompt
                ' leads straight into this second one.
                If (CDecVS(txtDB001004.Text)) <> 0 Then
                    If MsgBox("Campo 8 Data inizio obbligatorio se compilato il Campo 4 Altri redditi assimilati. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                        tabCertificazione.SelectedTabPage = tabG
                        UiTabPageG.SelectedTabPage = UiTabPageG1
                        txtDB001008.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If
            End If

            ' Fields 21, 22 and 29 are capped by the total of fields 1 to 5 only when box 472 is
            ' ticked and field 361 is positive. Otherwise this section does not bound them.
            If chkDB001472.Checked = True And CDecVS(txtDB001361.Text) > 0 Then
                ' Example: fields 1 to 5 total 30,000; field 21 at 30,000 passes and 30,000.01
                ' warns. With box 472 unticked, or field 361 zero or negative, field 21 may exceed
                ' that total without any warning.
                If (CDecVS(txtDB001021.Text)) > _
                (CDecVS(txtDB001001.Text) + CDecVS(txtDB001002.Text) + CDecVS(txtDB001003.Text) + _
                 CDecVS(txtDB001004.Text) + CDecVS(txtDB001005.Text)) Then
                    If MsgBox("Il campo 21 non può essere superiore alla somma del campo 1 + campo 2 + campo 3 + campo 4 + campo 5 se è barrata la casella 472 e il campo 361 è maggiore di 0. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                        tabCertificazione.SelectedTabPage = tabG
                        UiTabPageG.SelectedTabPage = UiTabPageG1
                        txtDB001021.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If
            End If

            ' Same gate and same total of fields 1 to 5 as the field 21 test; only the field
            ' tested and the box that receives focus change.
            If chkDB001472.Checked = True And CDecVS(txtDB001361.Text) > 0 Then
                If (CDecVS(txtDB001022.Text)) > _
                (CDecVS(txtDB001001.Text) + CDecVS(txtDB001002.Text) + CDecVS(txtDB001003.Text) + _
                 CDecVS(txtDB001004.Text) + CDecVS(txtDB001005.Text)) Then
                    If MsgBox("Il campo 22 non può essere superiore alla somma del campo 1 + campo 2 + campo 3 + campo 4 + campo 5 se è barrata la casella 472 e il campo 361 è maggiore di 0. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                        tabCertificazione.SelectedTabPage = tabG
                        UiTabPageG.SelectedTabPage = UiTabPageG1
                        txtDB001022.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If
            End If

            If chkDB001472.Checked = True And CDecVS(txtDB001361.Text) > 0 Then
                If (CDecVS(txtDB001029.Text)) > _
                (CDecVS(txtDB001001.Text) + CDecVS(txtDB001002.Text) + CDecVS(txtDB001003.Text) + _
                 CDecVS(txtDB001004.Text) + CDecVS(txtDB001005.Text)) Then
                    If MsgBox("Il campo 29 non può essere superiore alla somma del campo 1 + campo 3 + campo 4 + campo 5 se è barrata la casella 472 e il campo 361 è maggiore di 0. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                        tabCertificazione.SelectedTabPage = tabG
                        UiTabPageG.SelectedTabPage = UiTabPageG1
                        txtDB001029.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If
            End If

            ' Fields 30 and 31 may not exceed field 21; equal values pass. The bounds that follow
            ' work the same way: each field is compared with the field or sum it derives from.
            If CDecVS(txtDB001030.Text) > CDecVS(txtDB001021.Text) Then
                If MsgBox("Il campo 30 non può essere superiore al campo 21. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                    tabCertificazione.SelectedTabPage = tabG
                    UiTabPageG.SelectedTabPage = UiTabPageG1
                    txtDB001030.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

            ' Fields 30 and 31 are each compared with field 21 on its own, so together they may
            ' exceed it. Example: 21 = 1,000, 30 = 800 and 31 = 800 pass both tests.
            If CDecVS(txtDB001031.Text) > CDecVS(txtDB001021.Text) Then
                If MsgBox("Il campo 31 non può essere superiore al campo 21. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                    tabCertificazione.SelectedTabPage = tabG
                    UiTabPageG.SelectedTabPage = UiTabPageG1
                    txtDB001031.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

            ' Example: 23 = 500 and 24 = 300 allow field 32 up to 800; 800.01 warns.
            If CDecVS(txtDB001032.Text) > (CDecVS(txtDB001023.Text) + CDecVS(txtDB001024.Text)) Then
                If MsgBox("Il campo 32 non può essere superiore alla somma del campo 23 e 24. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                    tabCertificazione.SelectedTabPage = tabG
                    UiTabPageG.SelectedTabPage = UiTabPageG1
                    txtDB001032.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

            ' Fields 30 to 35 share the first G sub-page, so each of their failures selects
            ' UiTabPageG1 before focusing.
            If CDecVS(txtDB001033.Text) > CDecVS(txtDB001026.Text) Then
                If MsgBox("Il campo 33 non può essere superiore al campo 26. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                    tabCertificazione.SelectedTabPage = tabG
                    UiTabPageG.SelectedTabPage = UiTabPageG1
                    txtDB001033.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

            ' Field 34 has a single source, field 27, as field 33 has field 26; equal values pass.
            If CDecVS(txtDB001034.Text) > CDecVS(txtDB001027.Text) Then
                If MsgBox("Il campo 34 non può essere superiore al campo 27. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                    tabCertificazione.SelectedTabPage = tabG
                    UiTabPageG.SelectedTabPage = UiTabPageG1
                    txtDB001034.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

            ' Example: 25 = 1,200 and 28 = 300 allow field 35 up to 1,500; 1,500.01 warns.
            If CDecVS(txtDB001035.Text) > (CDecVS(txtDB001025.Text) + CDecVS(txtDB001028.Text)) Then
                If MsgBox("Il campo 35 non può essere superiore alla somma del campo 25 e 28. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                    tabCertificazione.SelectedTabPage = tabG
                    UiTabPageG.SelectedTabPage = UiTabPageG1
                    txtDB001035.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

            ' Field 75 is tested as a number, so a typed "0" counts as missing. Fields 85, 125,
            ' 285, 325, 525 and 613 are compared as raw text, so for them only a completely empty
            ' box counts as missing.
            If CDecVS(txtDB001075.Text) = 0 Then
                ' Fields 71 and 74 are added, so either one alone is enough to require field 75.
                ' With both zero, field 75 may stay empty.
                If (CDecVS(txtDB001071.Text) + CDecVS(txtDB001074.Text)) <> 0 Then
                    If MsgBox("Il campo 75 è obbligatorio se valorizzato il campo 71 o il campo 74. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                        tabCertificazione.SelectedTabPage = tabG
                        UiTabPageG.SelectedTabPage = UiTabPageG2
                        txtDB001075.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If
            End If

            ' Field 85 is tested as raw text, so a box holding only spaces counts as filled and
            ' the warning does not appear.
            If txtDB001085.Text = "" Then
                If (CDecVS(txtDB001081.Text) + CDecVS(txtDB001084.Text)) <> 0 Then
                    If MsgBox("Il campo 85 è obbligatorio se valorizzato il campo 81 o il campo 84. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                        tabCertificazione.SelectedTabPage = tabG
                        UiTabPageG.SelectedTabPage = UiTabPageG2
                        txtDB001085.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If
            End If

            ' Here one source amount, field 124, is enough to require field 125.
            If txtDB001125.Text = "" Then
                If CDecVS(txtDB001124.Text) <> 0 Then
                    If MsgBox("Il campo 125 è obbligatorio se valorizzato il campo 124. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                        tabCertificazione.SelectedTabPage = tabG
                        UiTabPageG.SelectedTabPage = UiTabPageG2
                        txtDB001125.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If
            End If

            ' Fields 131, 132 and 133 are bounded by their sources: 121 + 122, 124, and 126 + 127
            ' respectively.
            If CDecVS(txtDB001131.Text) > (CDecVS(txtDB001121.Text) + CDecVS(txtDB001122.Text)) Then
                If MsgBox("Il campo 131 non può essere superiore alla somma del campo 121 e 122. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                    tabCertificazione.SelectedTabPage = tabG
                    UiTabPageG.SelectedTabPage = UiTabPageG2
                    txtDB001131.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

            ' Field 132 has the single source 124, the same amount that requires field 125 above.
            If CDecVS(txtDB001132.Text) > CDecVS(txtDB001124.Text) Then
                If MsgBox("Il campo 132 non può essere superiore al campo 124. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                    tabCertificazione.SelectedTabPage = tabG
                    UiTabPageG.SelectedTabPage = UiTabPageG2
                    txtDB001132.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

            ' Example: 126 = 400 and 127 = 100 allow field 133 up to 500.
            If CDecVS(txtDB001133.Text) > (CDecVS(txtDB001126.Text) + CDecVS(txtDB001127.Text)) Then
                If MsgBox("Il campo 133 non può essere superiore alla somma del campo 126 e 127. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                    tabCertificazione.SelectedTabPage = tabG
                    UiTabPageG.SelectedTabPage = UiTabPageG2
                    txtDB001133.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

            ' Field 141 needs at least one of the twelve listed fields to be nonzero. Field 151
            ' below uses the same list.
            If CDecVS(txtDB001141.Text) <> 0 Then
                ' The twelve amounts are added and only a total of exactly zero flags field 141.
                ' One amount of 0.01 in any of them is enough to let it through.
                If (CDecVS(txtDB001061.Text) + CDecVS(txtDB001091.Text) + CDecVS(txtDB001101.Text) + CDecVS(txtDB001111.Text) + CDecVS(txtDB001121.Text) + _
                    CDecVS(txtDB001126.Text) + CDecVS(txtDB001261.Text) + CDecVS(txtDB001291.Text) + CDecVS(txtDB001301.Text) + CDecVS(txtDB001311.Text) + _
                   CDecVS(txtDB001321.Text) + CDecVS(txtDB001326.Text)) = 0 Then
                    If MsgBox("Il campo 141 può essere valorizzato solo se presente almeno uno dei campi 61, 91, 101, 111, 121, 126, 261, 291, 301, 311, 321, 326. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                        tabCertificazione.SelectedTabPage = tabG
                        UiTabPageG.SelectedTabPage = UiTabPageG2
                        txtDB001141.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If
            End If

            ' Fields 142 and 152 depend on 71 or 271. Fields 143 and 153 depend on 81, 124, 281 or
            ' 324.
            If CDecVS(txtDB001142.Text) <> 0 Then
                ' Field 71 lies on this sub-page and field 271 on the third one, yet focus goes to
                ' field 142, the one whose presence is in question.
                If (CDecVS(txtDB001071.Text) + CDecVS(txtDB001271.Text)) = 0 Then
                    If MsgBox("Il campo 142 può essere valorizzato solo se presente almeno uno dei campi 71, 271. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                        tabCertificazione.SelectedTabPage = tabG
                        UiTabPageG.SelectedTabPage = UiTabPageG2
                        txtDB001142.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If
            End If

            ' Four source amounts from two sub-pages are summed; any nonzero total lets field 143
            ' through.
            If CDecVS(txtDB001143.Text) <> 0 Then
                If (CDecVS(txtDB001081.Text) + CDecVS(txtDB001124.Text) + CDecVS(txtDB001281.Text) + CDecVS(txtDB001324.Text)) = 0 Then
                    If MsgBox("Il campo 143 può essere valorizzato solo se presente almeno uno dei campi 81, 124, 281, 324. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                        tabCertificazione.SelectedTabPage = tabG
                        UiTabPageG.SelectedTabPage = UiTabPageG2
                        txtDB001143.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If
            End If

            ' This list is the same as for field 141, so a record that satisfies 141 satisfies 151
            ' as well.
            If CDecVS(txtDB001151.Text) <> 0 Then
                If (CDecVS(txtDB001061.Text) + CDecVS(txtDB001091.Text) + CDecVS(txtDB001101.Text) + CDecVS(txtDB001111.Text) + CDecVS(txtDB001121.Text) + _
                    CDecVS(txtDB001126.Text) + CDecVS(txtDB001261.Text) + CDecVS(txtDB001291.Text) + CDecVS(txtDB001301.Text) + CDecVS(txtDB001311.Text) + _
                    CDecVS(txtDB001321.Text) + CDecVS(txtDB001326.Text)) = 0 Then
                    If MsgBox("Il campo 151 può essere valorizzato solo se presente almeno uno dei campi 61, 91, 101, 111, 121, 126, 261, 291, 301,  311, 321, 326. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                        tabCertificazione.SelectedTabPage = tabG
                        UiTabPageG.SelectedTabPage = UiTabPageG2
                        txtDB001151.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If
            End If


            ' Same pair of sources, 71 and 271, as for field 142.
            If CDecVS(txtDB001152.Text) <> 0 Then
                If (CDecVS(txtDB001071.Text) + CDecVS(txtDB001271.Text)) = 0 Then
                    If MsgBox("Il campo 152 può essere valorizzato solo se presente almeno uno dei campi 71, 271. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                        tabCertificazione.SelectedTabPage = tabG
                        UiTabPageG.SelectedTabPage = UiTabPageG2
                        txtDB001152.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If
            End If

            ' Same four sources, 81, 124, 281 and 324, as for field 143.
            If CDecVS(txtDB001153.Text) <> 0 Then
                If (CDecVS(txtDB001081.Text) + CDecVS(txtDB001124.Text) + CDecVS(txtDB001281.Text) + CDecVS(txtDB001324.Text)) = 0 Then
                    If MsgBox("Il campo 153 può essere valorizzato solo se presente almeno uno dei campi 81, 124, 281, 324. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                        tabCertificazione.SelectedTabPage = tabG
                        UiTabPageG.SelectedTabPage = UiTabPageG2
                        txtDB001153.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If
            End If

            ' Any amount in fields 161 to 166 requires at least one of 61, 153, 261 or 333. Focus
            ' goes to field 161 whichever field is filled.
            If (CDecVS(txtDB001161.Text) + CDecVS(txtDB001162.Text) + CDecVS(txtDB001163.Text) + CDecVS(txtDB001164.Text) + CDecVS(txtDB001165.Text) + CDecVS(txtDB001166.Text)) <> 0 Then
                ' Field 153 is one of the four sources, and 153 is itself allowed only with 81,
                ' 124, 281 or 324. A nonzero 153 therefore opens fields 161 to 166 on its own.
                If (CDecVS(txtDB001061.Text) + CDecVS(txtDB001153.Text) + CDecVS(txtDB001261.Text) + CDecVS(txtDB001333.Text)) = 0 Then
                    If MsgBox("I campi dal 161 al 167  possono essere valorizzati solo se presente almeno uno dei campi 61, 153, 261, 333. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                        tabCertificazione.SelectedTabPage = tabG
                        UiTabPageG.SelectedTabPage = UiTabPageG3
                        txtDB001161.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If
            End If

            ' Field 275 follows the same numeric rule as field 75, here for amounts 271 or 274.
            If CDecVS(txtDB001275.Text) = 0 Then
                ' This test and the ones up to field 333 are on the third G sub-page, which is
                ' where focus is sent.
                If (CDecVS(txtDB001271.Text) + CDecVS(txtDB001274.Text)) <> 0 Then
                    If MsgBox("Il campo 275 è obbligatorio se valorizzato il campo 271 o 274. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                        tabCertificazione.SelectedTabPage = tabG
                        UiTabPageG.SelectedTabPage = UiTabPageG3
                        txtDB001275.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If
            End If

            ' Raw text test, as for field 85, here for field 285 against amounts 281 or 284.
            If txtDB001285.Text = "" Then
                If (CDecVS(txtDB001281.Text) + CDecVS(txtDB001284.Text)) <> 0 Then
                    If MsgBox("Il campo 285 è obbligatorio se valorizzato il campo 281 o 284. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                        tabCertificazione.SelectedTabPage = tabG
                        UiTabPageG.SelectedTabPage = UiTabPageG3
                        txtDB001285.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If
            End If

            ' Only field 324 requires field 325; the same 324 also caps field 332 further down.
            If txtDB001325.Text = "" Then
                If CDecVS(txtDB001324.Text) <> 0 Then
                    If MsgBox("Il campo 325 è obbligatorio se valorizzato il campo 324. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                        tabCertificazione.SelectedTabPage = tabG
                        UiTabPageG.SelectedTabPage = UiTabPageG3
                        txtDB001325.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If
            End If

            ' The same kind of bound as for 131 to 133, applied to fields 331 to 333.
            If CDecVS(txtDB001331.Text) > (CDecVS(txtDB001321.Text) + CDecVS(txtDB001322.Text)) Then
                If MsgBox("Il campo 331 non può essere superiore al campo 321 + 322. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                    tabCertificazione.SelectedTabPage = tabG
                    UiTabPageG.SelectedTabPage = UiTabPageG3
                    txtDB001331.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

            ' Field 332 has the single source 324, mirroring 132 against 124.
            If CDecVS(txtDB001332.Text) > CDecVS(txtDB001324.Text) Then
                If MsgBox("Il campo 332 non può essere superiore al campo 324. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                    tabCertificazione.SelectedTabPage = tabG
                    UiTabPageG.SelectedTabPage = UiTabPageG3
                    txtDB001332.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

            ' Example: 326 = 700 and 327 = 0 allow field 333 up to 700. Field 333 is also one of
            ' the sources read for fields 161 to 166 above.
            If CDecVS(txtDB001333.Text) > (CDecVS(txtDB001326.Text) + CDecVS(txtDB001327.Text)) Then
                If MsgBox("Il campo 333 non può essere superiore al campo 326 + 327. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                    tabCertificazione.SelectedTabPage = tabG
                    UiTabPageG.SelectedTabPage = UiTabPageG3
                    txtDB001333.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If


            ' Field 361 may not exceed 43% of the total of fields 1 to 5. A total of 20,000 gives
            ' a limit of 8,600, so 8,600 passes and 8,600.01 warns. If the total is zero, the
            ' limit stays 0 and any nonzero 361 warns. The arithmetic is in Decimal, so there is
            ' no binary rounding at the boundary.
            If CDecVS(txtDB001361.Text) <> 0 Then
                ' Field 361 itself is not part of this total, so its limit depends on fields 1 to
                ' 5 alone.
                Dim TotaleImportoFamiliaC As Decimal = (CDecVS(txtDB001001.Text) + CDecVS(txtDB001002.Text) + CDecVS(txtDB001003.Text) + CDecVS(txtDB001004.Text) + CDecVS(txtDB001005.Text))
                Dim TotaleDecimo As Decimal = 0
                If TotaleImportoFamiliaC <> 0 Then
                    ' Decimal keeps the cents of the limit: a total of 12,345 gives 12,345 × 43 /
                    ' 100 = 5,308.35.
                    TotaleDecimo = (TotaleImportoFamiliaC * 43) / 100
                End If
                ' Field 361 is compared as entered with the unrounded limit, so against a total of
                ' 12,345 the value 5,308.35 passes and 5,308.36 warns.
                If CDecVS(txtDB001361.Text) > TotaleDecimo Then
                    If MsgBox("Il campo 361 non può essere superiore del 43% della somma die campi 1, 2, 3, 4 e 5. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                        tabCertificazione.SelectedTabPage = tabG
                        UiTabPageG.SelectedTabPage = UiTabPageG4
                        txtDB001361.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If
                ' With special category "Z" or "Z1", any nonzero field 361 is flagged on its own,
                ' independently of the 43% limit above.
                If cmbCATECORIEPARTICOLARI.EditValue = "Z" Or cmbCATECORIEPARTICOLARI.EditValue = "Z1" Then
                    ' This prompt is asked even when the 43% test passed, so with category Z or Z1
                    ' a nonzero field 361 can bring two prompts in a row for the same box.
                    If MsgBox("In presenza del caso particolare 'Z' o 'Z1' il campo 101 non deve essere compilato. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                        tabCertificazione.SelectedTabPage = tabG
                        UiTabPageG.SelectedTabPage = UiTabPageG4
                        txtDB001361.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If
            End If

            ' The comparison is strict, so exactly 3,167 passes. The same holds for exactly 1,000
            ' in field 368 below.
            If CDecVS(txtDB001367.Text) > 3167 Then
                If MsgBox("Il campo 367 non può essere superiore a 3.167. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                    tabCertificazione.SelectedTabPage = tabG
                    UiTabPageG.SelectedTabPage = UiTabPageG4
                    txtDB001367.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

            ' Exactly 1,000 passes and 1,000.01 warns. Both caps, here and for field 367, are
            ' fixed amounts, not tied to other fields.
            If CDecVS(txtDB001368.Text) > 1000 Then
                If MsgBox("Il campo 368 non può essere superiore a 1.000. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                    tabCertificazione.SelectedTabPage = tabG
                    UiTabPageG.SelectedTabPage = UiTabPageG4
                    txtDB001368.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

            ' Fields 362, 367, 369 and 370 are added together only to check field 374 below.
            Dim TotaleCampiDaTotaleIrpefSpettante As Decimal = 0
            ' When field 361 is zero, any positive sum exceeds it and the test of field 374 below
            ' is skipped.
            TotaleCampiDaTotaleIrpefSpettante = CDecVS(txtDB001362.Text) + CDecVS(txtDB001367.Text) + CDecVS(txtDB001369.Text) + CDecVS(txtDB001370.Text)

            ' If the sum exceeds field 361, field 374 is not checked at all. Otherwise 374 must
            ' equal either the sum or field 361. Example: with 361 = 1,000 and a sum of 800, both
            ' 800 and 1,000 pass, while 900 warns.
            If TotaleCampiDaTotaleIrpefSpettante > CDecVS(txtDB001361.Text) Then
            Else
                If TotaleCampiDaTotaleIrpefSpettante <> CDecVS(txtDB001374.Text) Then
                    If CDecVS(txtDB001374.Text) <> CDecVS(txtDB001361.Text) Then
                        If MsgBox("Il campo 374 deve essere uguale alla somma dei campi 362 363 367 365 369 370 o deve essere uguale al campo 361. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                            tabCertificazione.SelectedTabPage = tabG
                            UiTabPageG.SelectedTabPage = UiTabPageG4
                            txtDB001374.Focus()
                            ControllaDati = False
                            Exit Function
                        Else
                            DatoAnomaloDettagli = True
                        End If
                    End If
                End If
            End If

            ' The balance is field 361 minus field 374, floored at zero. For example, 361 = 1,000
            ' and 374 = 1,200 give 0, not -200.
            Dim RisultatoSaldoIrpefSpettante As Decimal = CDecVS(txtDB001361.Text) - CDecVS(txtDB001374.Text)
            If RisultatoSaldoIrpefSpettante < 0 Then
                RisultatoSaldoIrpefSpettante = 0
            End If

            ' Field 375 may exceed the balance by at most 1, as a rounding tolerance. With a
            ' balance of 200, 201 passes and 201.01 warns. A value below the balance is never
            ' flagged.
            If (CDecVS(txtDB001375.Text) - RisultatoSaldoIrpefSpettante) > 1 Then
                If MsgBox("Il campo 375 non può essere uguale al risultato del  campo 361 meno il campo 374. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                    tabCertificazione.SelectedTabPage = tabG
                    UiTabPageG.SelectedTabPage = UiTabPageG4
                    txtDB001375.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

            ' Field 390 is required as soon as amount 1 or 2 is present; "0" is its unselected
            ' value. Value "1" requires field 391 to be nonzero, value "2" requires it to be zero,
            ' and any other value leaves 391 unchecked.
            If CDecVS(txtDB001001.Text) + CDecVS(txtDB001002.Text) <> 0 Then
                ' Only amounts 1 and 2 are read here; amounts in fields 3 to 5 on their own do not
                ' require field 390.
                If cmbDB001390.EditValue = "0" Then

                    If MsgBox("Il campo 390 è obbligatorio. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                        tabCertificazione.SelectedTabPage = tabG
                        UiTabPageG.SelectedTabPage = UiTabPageG4
                        cmbDB001390.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                Else
                    ' Only value "1" makes field 391 required. Example: 390 = 1 with 391 = 0
                    ' warns, with 391 = 50 passes.
                    If cmbDB001390.EditValue = "1" Then
                        If CDecVS(txtDB001391.Text) = 0 Then
                            If MsgBox("Il campo 391 è obbligatorio se il campo 390 è uguale a 1. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                                tabCertificazione.SelectedTabPage = tabG
                                UiTabPageG.SelectedTabPage = UiTabPageG4
                                txtDB001391.Focus()
                                ControllaDati = False
                                Exit Function
                            Else
                                DatoAnomaloDettagli = True
                            End If
                        End If
                    Else
                        ' With value "2" the rule turns round: 391 = 0 passes and 391 = 50 warns.
                        If cmbDB001390.EditValue = "2" Then
                            If CDecVS(txtDB001391.Text) <> 0 Then
                                If MsgBox("Il campo 391 deve essere 0 se il campo 390 è uguale a 2. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                                    tabCertificazione.SelectedTabPage = tabG
                                    UiTabPageG.SelectedTabPage = UiTabPageG4
                                    txtDB001391.Focus()
                                    ControllaDati = False
                                    Exit Function
                                Else
                                    DatoAnomaloDettagli = True
                                End If
                            End If
                        End If
                    End If
                End If
            End If

            ' With field 411 empty, any amount among 412, 413 and 416 to 423 causes a warning, and
            ' so does a filled date 415. Both messages put focus on 411, since that is the field
            ' to enter.
            If cmbDB001411.EditValue = Nothing Then
                ' Ten amounts are summed: 412, 413 and 416 to 423. Field 414 is not among them,
                ' and date 415 is tested on its own just below.
                If (CDecVS(txtDB001412.Text) + CDecVS(txtDB001413.Text) + CDecVS(txtDB001416.Text) + CDecVS(txtDB001417.Text) + CDecVS(txtDB001418.Text) + CDecVS(txtDB001419.Text) + CDecVS(txtDB001420.Text) _
                    + CDecVS(txtDB001421.Text) + CDecVS(txtDB001422.Text) + CDecVS(txtDB001423.Text)) <> 0 Then
                    If MsgBox("Il campo 411 è obbligatorio se è presente almeno un campo da 412 a 423. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                        tabCertificazione.SelectedTabPage = tabG
                        UiTabPageG.SelectedTabPage = UiTabPageG5
                        cmbDB001411.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If
                ' This second test runs whether or not the amounts test fired, so an empty 411
                ' with both amounts and a date can bring two prompts, both sending focus to field
                ' 411.
                If txtDB001415.Text <> "" Then
                    If MsgBox("Il campo 415 è obbligatorio se è presente almeno un campo da 411. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                        tabCertificazione.SelectedTabPage = tabG
                        UiTabPageG.SelectedTabPage = UiTabPageG5
                        cmbDB001411.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If

            Else
                ' With field 411 chosen, field 412 or 413 must carry an amount. Field 417 is
                ' allowed only when 411 equals 3, and never above 2,583; exactly 2,583 passes.
                If cmbDB001411.EditValue > 0 Then
                    ' Reached only when field 411 holds a value above 0. Fields 412 and 413 are
                    ' summed, so either one carrying an amount is enough.
                    If (CDecVS(txtDB001412.Text) + CDecVS(txtDB001413.Text)) = 0 Then
                        If MsgBox("Se campo 411 è compilato deve essere presente un valore nel campo 412 o 413. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                            tabCertificazione.SelectedTabPage = tabG
                            UiTabPageG.SelectedTabPage = UiTabPageG5
                            txtDB001412.Focus()
                            ControllaDati = False
                            Exit Function
                        Else
                            DatoAnomaloDettagli = True
                        End If
                    End If
                End If

                ' This test sits in the branch where 411 has a value. With 411 empty, a 417 amount
                ' is caught by the summed test above instead.
                If CDecVS(txtDB001417.Text) <> 0 Then
                    ' The comparison is with the number 3, so any other choice in field 411 flags
                    ' a nonzero 417.
                    If cmbDB001411.EditValue <> 3 Then
                        If MsgBox("Il campo 417 può essere valorizzato solo se il campo 411 assume il valore 3. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                            tabCertificazione.SelectedTabPage = tabG
                            UiTabPageG.SelectedTabPage = UiTabPageG5
                            txtDB001417.Focus()
                            ControllaDati = False
                            Exit Function
                        Else
                            DatoAnomaloDettagli = True
                        End If
                    End If
                    ' This runs after the 411 test even when the user accepted it, so one 417
                    ' amount can bring two prompts. Example: 2,583 passes and 2,583.01 warns.
                    If CDecVS(txtDB001417.Text) > 2583 Then
                        If MsgBox("Il campo 147 può essere maggiore di 2.583,00. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                            tabCertificazione.SelectedTabPage = tabG
                            UiTabPageG.SelectedTabPage = UiTabPageG5
                            txtDB001417.Focus()
                            ControllaDati = False
                            Exit Function
                        Else
                            DatoAnomaloDettagli = True
                        End If
                    End If
                End If
            End If


            ' Date 415 is checked for format only when something has been typed.
            If txtDB001415.Text <> "" Then
                If IsDate(txtDB001415.Text) = False Then
                    If MsgBox("Il campo 415 non è una data valida. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                        tabCertificazione.SelectedTabPage = tabG
                        UiTabPageG.SelectedTabPage = UiTabPageG5
                        txtDB001415.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If
            End If

            ' Field 420 may be at most 19; exactly 19 passes.
            If CDblVS(txtDB001420.Text) > 19 Then
                If MsgBox("Il campo 420 non può essere maggiore di 19. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                    tabCertificazione.SelectedTabPage = tabG
                    UiTabPageG.SelectedTabPage = UiTabPageG5
                    txtDB001420.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

            ' Fields 422 and 423 are capped by fields 412 and 413 respectively.
            If CDecVS(txtDB001422.Text) > CDecVS(txtDB001412.Text) Then
                ' Example: 412 = 1,000 allows field 422 up to 1,000. Field 423 is paired with 413
                ' in the same way.
                If MsgBox("Il campo 422 non può essere maggiore del campo 412. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                    tabCertificazione.SelectedTabPage = tabG
                    UiTabPageG.SelectedTabPage = UiTabPageG5
                    txtDB001422.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

            ' Each cap is tested on its own, so 422 and 423 can each bring a separate prompt.
            If CDecVS(txtDB001423.Text) > CDecVS(txtDB001413.Text) Then
                If MsgBox("Il campo 423 non può essere maggiore del campo 413. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                    tabCertificazione.SelectedTabPage = tabG
                    UiTabPageG.SelectedTabPage = UiTabPageG5
                    txtDB001423.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

            ' Field 440 may not exceed 438 + 439; equal passes.
            If CDecVS(txtDB001440.Text) > (CDecVS(txtDB001438.Text) + CDecVS(txtDB001439.Text)) Then
                If MsgBox("Il campo 440 non può essere maggiore alla somma dei camp1 438 e 439. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                    tabCertificazione.SelectedTabPage = tabG
                    UiTabPageG.SelectedTabPage = UiTabPageG5
                    txtDB001440.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

            ' The checks now move to the sixth G sub-page. Each from here to field 501 caps one
            ' field by another, or asks for a source amount.
            If CDecVS(txtDB001458.Text) > CDecVS(txtDB001457.Text) Then
                If MsgBox("Il campo 458 non può essere maggiore del campo 457. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                    tabCertificazione.SelectedTabPage = tabG
                    UiTabPageG.SelectedTabPage = UiTabPageG6
                    txtDB001458.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

            ' Fields 468 and 470 are both capped by field 21.
            If CDecVS(txtDB001468.Text) > CDecVS(txtDB001021.Text) Then
                If MsgBox("Il campo 468 non può essere maggiore del campo 21. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                    tabCertificazione.SelectedTabPage = tabG
                    UiTabPageG.SelectedTabPage = UiTabPageG6
                    txtDB001468.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

            If CDecVS(txtDB001470.Text) > CDecVS(txtDB001021.Text) Then
                If MsgBox("Il campo 470 non può essere maggiore del campo 21. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                    tabCertificazione.SelectedTabPage = tabG
                    UiTabPageG.SelectedTabPage = UiTabPageG6
                    txtDB001470.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

            ' Example: 482 = 2,000 allows field 483 up to 2,000; 2,000.01 warns.
            If CDecVS(txtDB001483.Text) > CDecVS(txtDB001482.Text) Then
                If MsgBox("Il campo 483 non può essere maggiore del campo 482. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                    tabCertificazione.SelectedTabPage = tabG
                    UiTabPageG.SelectedTabPage = UiTabPageG6
                    txtDB001483.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

            ' Same single-source cap, field 488 against field 487.
            If CDecVS(txtDB001488.Text) > CDecVS(txtDB001487.Text) Then
                If MsgBox("Il campo 488 non può essere maggiore del campo 487. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                    tabCertificazione.SelectedTabPage = tabG
                    UiTabPageG.SelectedTabPage = UiTabPageG6
                    txtDB001488.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

            ' Fields 498 and 499 may be present only with field 496 or 497. Fields 500 and 501 are
            ' then bounded by 498 and 499.
            If CDecVS(txtDB001498.Text) <> 0 Then
                ' Fields 496 and 497 are summed, so either one allows 498; with both zero, any 498
                ' amount warns.
                If (CDecVS(txtDB001496.Text) + CDecVS(txtDB001497.Text)) = 0 Then
                    If MsgBox("Il campo 498 può essere presente solo se compilato del campo 496 o 497. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                        tabCertificazione.SelectedTabPage = tabG
                        UiTabPageG.SelectedTabPage = UiTabPageG6
                        txtDB001498.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If
            End If

            ' Same sources as field 498; a nonzero 499 with neither 496 nor 497 warns.
            If CDecVS(txtDB001499.Text) <> 0 Then
                If (CDecVS(txtDB001496.Text) + CDecVS(txtDB001497.Text)) = 0 Then
                    If MsgBox("Il campo 499 può essere presente solo se compilato del campo 496 o 497. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                        tabCertificazione.SelectedTabPage = tabG
                        UiTabPageG.SelectedTabPage = UiTabPageG6
                        txtDB001499.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If
            End If

            ' This cap runs whether or not 498 passed the test above. Example: 498 = 300 allows
            ' field 500 up to 300.
            If CDecVS(txtDB001500.Text) > CDecVS(txtDB001498.Text) Then
                If MsgBox("Il campo 500 non può essere maggiore del campo 498. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                    tabCertificazione.SelectedTabPage = tabG
                    UiTabPageG.SelectedTabPage = UiTabPageG6
                    txtDB001500.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

            ' Field 501 follows 499 as 500 follows 498; equal values pass.
            If CDecVS(txtDB001501.Text) > CDecVS(txtDB001499.Text) Then
                If MsgBox("Il campo 501 non può essere maggiore del campo 499. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                    tabCertificazione.SelectedTabPage = tabG
                    UiTabPageG.SelectedTabPage = UiTabPageG6
                    txtDB001501.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

            ' Only numeric entries are compared; text that is not a number skips this year test
            ' entirely. The year must be 2024 or earlier, so 2025 itself warns.
            If IsNumeric(txtDB001519.Text) Then
                ' Example: 2024 passes while 2025 and 2030 warn.
                If CIntVS(txtDB001519.Text) >= 2025 Then
                    If MsgBox("Il campo 519 deve essere minore del 2025. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                        tabCertificazione.SelectedTabPage = tabG
                        UiTabPageG.SelectedTabPage = UiTabPageG7
                        txtDB001519.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If
            End If

            ' The checks now move to the seventh G sub-page; field 523 is capped by field 522 on
            ' the same page.
            If CDecVS(txtDB001523.Text) > CDecVS(txtDB001522.Text) Then
                If MsgBox("Il campo 523 non può essere maggiore del campo 522. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                    tabCertificazione.SelectedTabPage = tabG
                    UiTabPageG.SelectedTabPage = UiTabPageG7
                    txtDB001523.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

            If IsNumeric(txtDB001525.Text) Then
                ' Same year rule as field 519, here on field 525.
                If CIntVS(txtDB001525.Text) >= 2025 Then
                    If MsgBox("Il campo 525 deve essere minore del 2025. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                        tabCertificazione.SelectedTabPage = tabG
                        UiTabPageG.SelectedTabPage = UiTabPageG7
                        txtDB001525.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If
            End If

            ' Year 525 is required when amount 524 is present. Only emptiness is tested here; the
            ' format is covered by the numeric test above.
            If txtDB001525.Text = "" Then
                ' An empty 525 is not numeric, so the year test above skipped it. This is the test
                ' that catches it when 524 holds an amount.
                If CDecVS(txtDB001524.Text) <> 0 Then
                    If MsgBox("Il campo 525 è obbligatorio se valorizzato il campo 524. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                        tabCertificazione.SelectedTabPage = tabG
                        UiTabPageG.SelectedTabPage = UiTabPageG7
                        txtDB001525.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If
            End If

            ' Fields 531 to 535 are each bounded by the matching field from 1 to 5, and field 536
            ' by field 13.
            If CDecVS(txtDB001531.Text) > CDecVS(txtDB001001.Text) Then
                If MsgBox("Il campo 531 non può essere maggiore del campo 1. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                    tabCertificazione.SelectedTabPage = tabG
                    UiTabPageG.SelectedTabPage = UiTabPageG7
                    txtDB001531.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

            ' Each of 531 to 535 has its own prompt, so several fields over their caps give
            ' several prompts in turn.
            If CDecVS(txtDB001532.Text) > CDecVS(txtDB001002.Text) Then
                If MsgBox("Il campo 532 non può essere maggiore del campo 2. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                    tabCertificazione.SelectedTabPage = tabG
                    UiTabPageG.SelectedTabPage = UiTabPageG7
                    txtDB001532.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

            ' Example: 3 = 4,000 allows field 533 up to 4,000.
            If CDecVS(txtDB001533.Text) > CDecVS(txtDB001003.Text) Then
                If MsgBox("Il campo 533 non può essere maggiore del campo 3. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                    tabCertificazione.SelectedTabPage = tabG
                    UiTabPageG.SelectedTabPage = UiTabPageG7
                    txtDB001533.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

            If CDecVS(txtDB001534.Text) > CDecVS(txtDB001004.Text) Then
                If MsgBox("Il campo 534 non può essere maggiore del campo 4. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                    tabCertificazione.SelectedTabPage = tabG
                    UiTabPageG.SelectedTabPage = UiTabPageG7
                    txtDB001534.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

            If CDecVS(txtDB001535.Text) > CDecVS(txtDB001005.Text) Then
                If MsgBox("Il campo 535 non può essere maggiore del campo 5. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                    tabCertificazione.SelectedTabPage = tabG
                    UiTabPageG.SelectedTabPage = UiTabPageG7
                    txtDB001535.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

            ' The pairing changes here: field 536 is capped by field 13, not by a field of the 1
            ' to 5 group.
            If CDecVS(txtDB001536.Text) > CDecVS(txtDB001013.Text) Then
                If MsgBox("Il campo 536 non può essere maggiore del campo 13. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                    tabCertificazione.SelectedTabPage = tabG
                    UiTabPageG.SelectedTabPage = UiTabPageG7
                    txtDB001536.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

            ' The code counts as missing when nothing is selected or when the displayed text is
            ' blank. Either condition alone is enough.
            If cmbDB001571.EditValue = Nothing Or cmbDB001571.Text = "" Then
                ' Eight amounts, 572 to 579, are summed; any nonzero total with no code chosen
                ' warns, with focus on the code combo.
                If (CDecVS(txtDB001572.Text) + CDecVS(txtDB001573.Text) + CDecVS(txtDB001574.Text) + CDecVS(txtDB001575.Text) + CDecVS(txtDB001576.Text) + CDecVS(txtDB001577.Text) + CDecVS(txtDB001578.Text) + CDecVS(txtDB001579.Text)) <> 0 Then
                    If MsgBox("Il campo 571 è obbligatorio se presente une dei campi 572, 573, 574, 575, 576, 577, 578 o 579. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                        tabCertificazione.SelectedTabPage = tabG
                        UiTabPageG.SelectedTabPage = UiTabPageG8
                        cmbDB001571.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If
            End If

            ' The second code combo, 591, with its own eight amounts 592 to 599, on the same
            ' eighth sub-page.
            If cmbDB001591.EditValue = Nothing Or cmbDB001591.Text = "" Then
                If (CDecVS(txtDB001592.Text) + CDecVS(txtDB001593.Text) + CDecVS(txtDB001594.Text) + CDecVS(txtDB001595.Text) + CDecVS(txtDB001596.Text) + CDecVS(txtDB001597.Text) + CDecVS(txtDB001598.Text) + CDecVS(txtDB001599.Text)) <> 0 Then
                    If MsgBox("Il campo 581 è obbligatorio se presente une dei campi 582, 583, 584, 585, 586, 587, 588, o 589. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                        tabCertificazione.SelectedTabPage = tabG
                        UiTabPageG.SelectedTabPage = UiTabPageG8
                        cmbDB001591.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If
            End If

            ' The two codes are compared by their displayed text. A text is taken only when a
            ' value is actually selected.
            Dim MyDB001546 As String = ""
            Dim MyDB001547 As String = ""

            ' The comparison is late bound, so an empty-string EditValue is treated as no
            ' selection and the text stays empty.
            If cmbDB001571.EditValue <> Nothing Then
                MyDB001546 = cmbDB001571.Text
            End If

            If cmbDB001591.EditValue <> Nothing Then
                MyDB001547 = cmbDB001591.Text
            End If


            ' Only a filled first code can clash, so two empty codes never warn.
            If MyDB001546 <> "" Then
                ' The two texts are compared as displayed in the combos. Example: both showing the
                ' same code warn, while a filled first code against an empty second one passes.
                If MyDB001546 = MyDB001547 Then
                    If MsgBox("Il campo 571 non può essere uguale al campo 581. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                        tabCertificazione.SelectedTabPage = tabG
                        UiTabPageG.SelectedTabPage = UiTabPageG8
                        cmbDB001571.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If
            End If


            ' Field 613 is a raw text test like 85 and 285; field 611 or 612 alone requires it.
            If txtDB001613.Text = "" Then
                If (CDecVS(txtDB001611.Text) + CDecVS(txtDB001612.Text)) <> 0 Then
                    If MsgBox("Il campo 613 è obbligatorio se presente une dei campi 611 0 612. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                        tabCertificazione.SelectedTabPage = tabG
                        UiTabPageG.SelectedTabPage = UiTabPageG8
                        txtDB001613.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If
            End If

            ' Spouse data are checked only when the spouse box is ticked; a spouse fiscal code
            ' without the tick is reported on its own. The fiscal code must be present and well
            ' formed, and the months must be from 1 to 12.
            If chkDB601001.Checked Then

                ' Trim makes a blank spouse code count as missing. The format test in the Else
                ' runs only when something has been typed.
                If Trim(txtDB601005.Text) = "" Then
                    If MsgBox("Il campo Codice fiscale coniuge obbligatorio.. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                        tabCertificazione.SelectedTabPage = tabG
                        UiTabPageG.SelectedTabPage = UiTabPageG9
                        txtDB601005.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                Else
                    ' The spouse's code is validated only as a personal fiscal code, never as a
                    ' VAT number.
                    If basCheckCFPIVA.CheckCodFiscale(txtDB601005.Text) = False Then
                        If MsgBox("Il campo Codice fiscale coniuge formalmente errato. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                            tabCertificazione.SelectedTabPage = tabG
                            UiTabPageG.SelectedTabPage = UiTabPageG9
                            txtDB601005.Focus()
                            ControllaDati = False
                            Exit Function
                        Else
                            DatoAnomaloDettagli = True
                        End If
                    End If
                End If

                ' Value is the up-down's number and the two bounds make 1 to 12 the accepted
                ' range: 0 and 13 warn. This test runs whether or not the spouse code passed.
                If udDB601006.Value <= 0 Or udDB601006.Value >= 13 Then
                    If MsgBox("Il campo mesi a carico coniuge deve essere compreso tra 1 e 12. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                        tabCertificazione.SelectedTabPage = tabG
                        UiTabPageG.SelectedTabPage = UiTabPageG9
                        udDB601006.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                Else
                    If Trim(txtDB601005.Text) <> "" Then
                        If chkDB601001.Checked = False Then
                            If MsgBox("In presenza del Codice fiscale del coniuge è obbligatorio spuntare il campo coniuge. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                                tabCertificazione.SelectedTabPage = tabG
                                UiTabPageG.SelectedTabPage = UiTabPageG9
                                chkDB601001.Focus()
                                ControllaDati = False
                                Exit Function
                            Else
                                DatoAnomaloDettagli = True
                            End If
                        End If
                    End If
                End If
            ElseIf Trim(txtDB601005.Text) <> "" Then
                If MsgBox("In presenza del Codice fiscale del coniuge è obbligatorio spuntare il campo coniuge. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                    tabCertificazione.SelectedTabPage = tabG
                    UiTabPageG.SelectedTabPage = UiTabPageG9
                    chkDB601001.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If


            ' These five references stand for the controls of one dependent row. The loop below
            ' points them at rows 602 to 609 in turn, so one block of checks serves all eight
            ' rows. The initial values match case 2.
            Dim MytxtDB602005 As DevExpress.XtraEditors.TextEdit = txtDB602005
            ' Each reference is typed like its row's controls, because every Case assigns the
            ' controls of one row to these five variables.
            Dim MycmbDB602001 As DevExpress.XtraScheduler.UI.ResourcesComboBoxControl = cmbDB602001
            Dim MyudDB602006 As NumericUpDown = udDB602006
            Dim MytxtDB602A07 As DevExpress.XtraEditors.TextEdit = txtDB602A07
            Dim MyudDB602010 As NumericUpDown = udDB602010

            ' Adding a dependent row means adding a Case that sets all five references. If an
            ' assignment is left out, the reference keeps the previous row's control, and that
            ' control is checked again instead.
            For i As Integer = 2 To 9

                ' i chooses the row: 2 gives the controls numbered 602, 3 those numbered 603, and
                ' so on up to 9 with 609.
                Select Case i
                    Case 2
                        MytxtDB602005 = txtDB602005
                        MycmbDB602001 = cmbDB602001
                        MyudDB602006 = udDB602006
                        MytxtDB602A07 = txtDB602A07
                        MyudDB602010 = udDB602010
                    Case 3
                        MytxtDB602005 = txtDB603005
                        MycmbDB602001 = cmbDB603001
                        MyudDB602006 = udDB603006
                        MytxtDB602A07 = txtDB603A07
                        MyudDB602010 = udDB603010
                    Case 4
                        MytxtDB602005 = txtDB604005
                        MycmbDB602001 = cmbDB604001
                        MyudDB602006 = udDB604006
                        MytxtDB602A07 = txtDB604A07
                        MyudDB602010 = udDB604010
                    Case 5
                        MytxtDB602005 = txtDB605005
                        MycmbDB602001 = cmbDB605001
                        MyudDB602006 = udDB605006
                        MytxtDB602A07 = txtDB605A07
                        MyudDB602010 = udDB605010
                    Case 6
                        MytxtDB602005 = txtDB606005
                        MycmbDB602001 = cmbDB606001
                        MyudDB602006 = udDB606006
                        MytxtDB602A07 = txtDB606A07
                        MyudDB602010 = udDB606010
                    Case 7
                        MytxtDB602005 = txtDB607005
                        MycmbDB602001 = cmbDB607001
                        MyudDB602006 = udDB607006
                        MytxtDB602A07 = txtDB607A07
                        MyudDB602010 = udDB607010
                    Case 8
                        MytxtDB602005 = txtDB608005
                        MycmbDB602001 = cmbDB608001
                        MyudDB602006 = udDB608006
                        MytxtDB602A07 = txtDB608A07
                        MyudDB602010 = udDB608010
                    Case 9
                        MytxtDB602005 = txtDB609005
                        MycmbDB602001 = cmbDB609001
                        MyudDB602006 = udDB609006
                        MytxtDB602A07 = txtDB609A07
                        MyudDB602010 = udDB609010
                End Select


                ' A fiscal code on a dependent row is optional. When present, it must be well
                ' formed.
                If Trim(MytxtDB602005.Text) <> "" Then

                    ' The dependent's code is validated only by CheckCodFiscale, whose own
                    ' shortcut still passes an 11-digit number that is a valid VAT number.
                    If basCheckCFPIVA.CheckCodFiscale(MytxtDB602005.Text) = False Then
                        If MsgBox("Il campo Codice fiscale del figlio formalmente errato. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                            tabCertificazione.SelectedTabPage = tabG
                            UiTabPageG.SelectedTabPage = UiTabPageG9
                            MytxtDB602005.Focus()
                            ControllaDati = False
                            Exit Function
                        Else
                            DatoAnomaloDettagli = True
                        End If
                    End If
                End If

                ' Fiscal code and dependent type must be both present or both absent. Each
                ' direction has its own message and its own focus.
                If Trim(MytxtDB602005.Text) <> "" And MycmbDB602001.EditValue = Nothing Then
                    If MsgBox("In presenza del Codice fiscale del figlio a carico è obbligatorio indicare il tipo. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                        tabCertificazione.SelectedTabPage = tabG
                        UiTabPageG.SelectedTabPage = UiTabPageG9
                        MycmbDB602001.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If

                ' The comparison is late bound here too, so an empty-string type counts as no type
                ' and this prompt does not fire.
                If Trim(MytxtDB602005.Text) = "" And MycmbDB602001.EditValue <> Nothing Then
                    If MsgBox("In presenza del tipo famigliare a carico è obbligatorio indicare il codice fiscale. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                        tabCertificazione.SelectedTabPage = tabG
                        UiTabPageG.SelectedTabPage = UiTabPageG9
                        MytxtDB602005.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If

                ' Months and percentage are checked only on rows that have a fiscal code, so stray
                ' values on an empty row are not flagged.
                If Trim(MytxtDB602005.Text) <> "" Then

                    ' Months must be from 1 to 12; 0 and 13 both warn.
                    If MyudDB602006.Value <= 0 Or MyudDB602006.Value >= 13 Then
                        ' Months are asked only for rows with a fiscal code. Example: a row with a
                        ' code and 0 months warns, a row with no code and 0 months is not checked.
                        If MsgBox("Il campo mesi a carico deve essere compreso tra 1 e 12. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                            tabCertificazione.SelectedTabPage = tabG
                            UiTabPageG.SelectedTabPage = UiTabPageG9
                            MyudDB602006.Focus()
                            ControllaDati = False
                            Exit Function
                        Else
                            DatoAnomaloDettagli = True
                        End If
                    End If

                    ' A percentage of exactly 100 passes.
                    If CDecVS(MytxtDB602A07.Text) > 100 Then
                        ' Example: 100 passes and 100.01 warns. A row can hold a percentage even
                        ' when its months were accepted out of range.
                        If MsgBox("La percentuale di detrazione non può essere maggiore di 100. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                            tabCertificazione.SelectedTabPage = tabG
                            UiTabPageG.SelectedTabPage = UiTabPageG9
                            MytxtDB602A07.Focus()
                            ControllaDati = False
                            Exit Function
                        Else
                            DatoAnomaloDettagli = True
                        End If
                    End If
                End If

            Next

            ' The company code must be exactly 10 characters, spaces included. This runs whenever
            ' the employee section is ticked.
            If Len(txtDC001001.Text) <> 10 Then
                ' Len is taken on the raw text, so spaces count: a 9-character code padded with
                ' one space passes, and an 11-character one warns.
                If MsgBox("La matricola azienda deve essere di 10 caratteri. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                    tabCertificazione.SelectedTabPage = tabG
                    UiTabPageG.SelectedTabPage = UiTabPageG11
                    txtDC001001.Focus()
                    ControllaDati = False
                    Exit Function
                Else
                    DatoAnomaloDettagli = True
                End If
            End If

        End If

        ' Self-employed section. The full set of checks runs only while udNModuliH is at 1. On any
        ' other module, only the field 6 requirement is checked.
        If chkQuadroH.Checked = True Then

            ' The text of udNModuliH is compared with the number 1, so VB converts it before
            ' comparing. The text "1" chooses the full set of checks.
            If udNModuliH.Text = 1 Then

                ' Field 1 is required only when txtAU001101 is also empty.
                If cmbAU001001.EditValue = Nothing Then
                    ' Raw text test: a txtAU001101 holding any character, even a space, excuses an
                    ' empty field 1.
                    If txtAU001101.Text = "" Then
                        If MsgBox("Il campo 1 del quadro lavoratore autonomo è obbligatorio. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                            tabCertificazione.SelectedTabPage = tabH
                            UiTabPageH.SelectedTabPage = UiTabPageH1
                            cmbAU001001.Focus()
                            ControllaDati = False
                            Exit Function
                        Else
                            DatoAnomaloDettagli = True
                        End If
                    End If
                End If
                ' Year 2 is required for causals "G", "H" and "I", or when box 3 is ticked.
                If Trim(txtAU001002.Text) = "" Then
                    ' Under late binding an unset field 1 matches none of "G", "H" or "I", so then
                    ' only the tick in box 3 can make the year required.
                    If cmbAU001001.EditValue = "G" Or cmbAU001001.EditValue = "H" Or cmbAU001001.EditValue = "I" Or chkAU001003.Checked = True Then
                        If MsgBox("Il campo 2 anno del quadro lavoratore autonomo è obbligatorio. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                            tabCertificazione.SelectedTabPage = tabH
                            UiTabPageH.SelectedTabPage = UiTabPageH1
                            txtAU001002.Focus()
                            ControllaDati = False
                            Exit Function
                        Else
                            DatoAnomaloDettagli = True
                        End If
                    End If
                End If
                ' Amount 4 is required unless field 1 is "X" or "Y", box 3 is ticked, or
                ' txtAU001101 has text.
                If cmbAU001001.EditValue <> "X" Then
                    If cmbAU001001.EditValue <> "Y" Then
                        If chkAU001003.Checked = False Then
                            If CDecVS(txtAU001004.Text) = 0 Then
                                ' As with field 1 above, any text in txtAU001101 excuses the
                                ' missing amount, and so does a tick in box 3.
                                If txtAU001101.Text = "" Then
                                    If MsgBox("Il campo 4 ammontare lordo corrisposto del quadro lavoratore autonomo è obbligatorio.. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                                        tabCertificazione.SelectedTabPage = tabH
                                        UiTabPageH.SelectedTabPage = UiTabPageH1
                                        txtAU001004.Focus()
                                        ControllaDati = False
                                        Exit Function
                                    Else
                                        DatoAnomaloDettagli = True
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
                ' Fields 5 and 7 together may not exceed amount 4; equal passes.
                If CDecVS(txtAU001005.Text) + CDecVS(txtAU001007.Text) > CDecVS(txtAU001004.Text) Then
                    ' Example: 4 = 1,000, 5 = 700 and 7 = 300 pass; 7 = 300.01 warns. Focus goes
                    ' to field 4, the bound, rather than to field 5 or 7.
                    If MsgBox("La somma dei campi 5 e 7 non può essere maggiore al valore del campo 4 nel quadro lavoratore autonomo.. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                        tabCertificazione.SelectedTabPage = tabH
                        UiTabPageH.SelectedTabPage = UiTabPageH1
                        txtAU001004.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If
                ' A nonzero field 7 requires a selection in field 6.
                If CDecVS(txtAU001007.Text) <> 0 Then
                    ' Field 6 is required only by a nonzero field 7, not by field 5.
                    If cmbAU001006.EditValue = Nothing Then
                        If MsgBox("Campo 6 obbligatorio nel quadro lavoratore autonomo. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                            tabCertificazione.SelectedTabPage = tabH
                            UiTabPageH.SelectedTabPage = UiTabPageH1
                            cmbAU001006.Focus()
                            ControllaDati = False
                            Exit Function
                        Else
                            DatoAnomaloDettagli = True
                        End If
                    End If
                End If

                'controlli da far generare modulo H2

                Dim DifferenzaH4H7 As Decimal = (CDecVS(txtAU001004.Text) - CDecVS(txtAU001005.Text) - CDecVS(txtAU001007.Text))

                ' Field 8 must equal field 4 minus field 5 minus field 7. For example, 1,000 - 200
                ' - 100 = 700. If field 8 is still zero and only one module is allowed, the user
                ' is not warned. Instead they are offered a second module that carries the
                ' difference.
                If udNModuliH.Text = 1 Then
                    ' A zero field 8 is the only case where the offer of a second module replaces
                    ' the equality test; any nonzero field 8 goes to the exact comparison in the
                    ' Else.
                    If CDecVS(txtAU001008.Text) = 0 Then
                        If udNModuliH.Maximum = 1 Then
                            ' A zero or negative difference brings no prompt: with 4 = 1,000, 5 =
                            ' 600 and 7 = 400 the difference is 0 and nothing is asked.
                            If DifferenzaH4H7 > 0 Then
                                ' This prompt has no default-No button and no early exit, so both
                                ' answers continue with the checks. Yes stores the request and the
                                ' difference in the form fields CreaModuloH2 and DiiferenzaH4H7.
                                ' No records the anomaly.
                                If MsgBox("L'ammontare lordo corrisposto (campo 4) è superiore alla somma del campo 5 più campo 7. Vuoi generare un nuovo modulo con la differenza?", vbQuestion + vbYesNo, "Controllo") = vbYes Then
                                    CreaModuloH2 = True
                                    DiiferenzaH4H7 = DifferenzaH4H7
                                Else
                                    DatoAnomaloDettagli = True
                                End If
                            End If
                        End If
                    Else
                        ' Unlike field 375, field 8 must match the difference exactly, with no
                        ' tolerance. Against a difference of 700, a value of 700.01 warns.
                        If CDecVS(txtAU001008.Text) <> DifferenzaH4H7 Then
                            If MsgBox("Campo 8 non è uguale alla somma del campo 4 meno il campo 5 meno campo 7 del quadro lavoratore autonomo. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                                tabCertificazione.SelectedTabPage = tabH
                                UiTabPageH.SelectedTabPage = UiTabPageH1
                                txtAU001008.Focus()
                                ControllaDati = False
                                Exit Function
                            Else
                                DatoAnomaloDettagli = True
                            End If
                        End If
                    End If
                Else
                    If CDecVS(txtAU001008.Text) <> DifferenzaH4H7 Then
                        If MsgBox("Campo 8 non è uguale alla somma del campo 4 meno il campo 5 meno campo 7 del quadro lavoratore autonomo. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                            tabCertificazione.SelectedTabPage = tabH
                            UiTabPageH.SelectedTabPage = UiTabPageH1
                            txtAU001008.Focus()
                            ControllaDati = False
                            Exit Function
                        Else
                            DatoAnomaloDettagli = True
                        End If
                    End If
                End If


                ' Fields 9 and 10 together may not exceed field 8.
                If CDecVS(txtAU001009.Text) + CDecVS(txtAU001010.Text) > CDecVS(txtAU001008.Text) Then
                    ' Example: field 8 = 700 allows 9 + 10 up to 700, such as 500 + 200. Focus
                    ' goes to field 8, the bound.
                    If MsgBox("La somma del campo 9 più il campo 10 non può essere maggiore del campo 8 del quadro lavoratore autonomo.. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                        tabCertificazione.SelectedTabPage = tabH
                        UiTabPageH.SelectedTabPage = UiTabPageH1
                        txtAU001008.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If
                ' Field 12 must be zero unless field 1 is "N".
                If cmbAU001001.EditValue <> "N" Then
                    ' The value is compared as text, so any field 1 other than exactly "N", an
                    ' unset one included, requires field 12 to be zero.
                    If CDecVS(txtAU001012.Text) <> 0 Then
                        If MsgBox("Se il campo 1 assume il valore diverso da 'N' il campo 12 deve essere 0 del quadro lavoratore autonomo.. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                            tabCertificazione.SelectedTabPage = tabH
                            UiTabPageH.SelectedTabPage = UiTabPageH1
                            txtAU001012.Focus()
                            ControllaDati = False
                            Exit Function
                        Else
                            DatoAnomaloDettagli = True
                        End If
                    End If
                End If
                ' Fields 13, 15 and 16 warn on any nonzero value, whatever field 1 holds.
                If CDecVS(txtAU001013.Text) <> 0 Then
                    If MsgBox("Se il campo 1 assume il valore diverso da 'N' il campo 13 deve essere 0 del quadro lavoratore autonomo.. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                        tabCertificazione.SelectedTabPage = tabH
                        UiTabPageH.SelectedTabPage = UiTabPageH1
                        txtAU001013.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If
                If CDecVS(txtAU001015.Text) <> 0 Then
                    If MsgBox("Se il campo 1 assume il valore diverso da 'N' il campo 15 deve essere 0 del quadro lavoratore autonomo.. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                        tabCertificazione.SelectedTabPage = tabH
                        UiTabPageH.SelectedTabPage = UiTabPageH1
                        txtAU001015.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If

                If CDecVS(txtAU001016.Text) <> 0 Then
                    If MsgBox("Se il campo 1 assume il valore diverso da 'N' il campo 16 deve essere 0 del quadro lavoratore autonomo.. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                        tabCertificazione.SelectedTabPage = tabH
                        UiTabPageH.SelectedTabPage = UiTabPageH1
                        txtAU001016.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If


                ' Field 14 may not exceed 12 + 13. Below, field 17 is bounded by 15 + 16, and
                ' field 19 by field 18.
                If CDecVS(txtAU001014.Text) > (CDecVS(txtAU001012.Text) + CDecVS(txtAU001013.Text)) Then
                    If MsgBox("Il campo 14 non può essere superiore alla somma del campo 12 più il campo 13 del quadro lavoratore autonomo. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                        tabCertificazione.SelectedTabPage = tabH
                        UiTabPageH.SelectedTabPage = UiTabPageH1
                        txtAU001014.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If


                ' Example: 15 = 300 and 16 = 200 allow field 17 up to 500.
                If CDecVS(txtAU001017.Text) > (CDecVS(txtAU001015.Text) + CDecVS(txtAU001016.Text)) Then
                    If MsgBox("Il campo 17 non può essere superiore alla somma del campo 15 più il campo 16 del quadro lavoratore autonomo. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                        tabCertificazione.SelectedTabPage = tabH
                        UiTabPageH.SelectedTabPage = UiTabPageH1
                        txtAU001017.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If

                ' Field 19 has the single source 18; equal values pass.
                If CDecVS(txtAU001019.Text) > CDecVS(txtAU001018.Text) Then
                    If MsgBox("Campo 19 non può essere superiore al campo 18 del quadro lavoratore autonomo.. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                        tabCertificazione.SelectedTabPage = tabH
                        UiTabPageH.SelectedTabPage = UiTabPageH1
                        txtAU001019.Focus()
                        ControllaDati = False
                        Exit Function
                    Else
                        DatoAnomaloDettagli = True
                    End If
                End If
            Else ' se nmodulih non è =1

                ' Other modules repeat only the field 6 requirement.
                If CDecVS(txtAU001007.Text) <> 0 Then
                    ' Only this single check is repeated for the other modules; the sums and caps
                    ' above are not applied to them.
                    If cmbAU001006.EditValue = Nothing Then
                        If MsgBox("Campo 6 obbligatorio nel quadro lavoratore autonomo. Continuare?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                            tabCertificazione.SelectedTabPage = tabH
                            UiTabPageH.SelectedTabPage = UiTabPageH1
                            cmbAU001006.Focus()
                            ControllaDati = False
                            Exit Function
                        Else
                            DatoAnomaloDettagli = True
                        End If
                    End If
                End If

            End If
        End If

        ' Rental section. Unlike the rest of the function, every check here blocks the save with
        ' no option to continue and never sets DatoAnomaloDettagli. Five rows (controls 001, 101,
        ' 201, 301 and 401) are checked the same way, each only when its first amount is nonzero.
        If chkQuadroL.Checked = True Then

            ' A row is examined only when its first amount is nonzero. An empty row needs nothing,
            ' while a row with that amount must be complete in every field tested below.
            If CDecVS(txtLB001001.Text) <> 0 Then

                ' Whole unit and partial unit are mutually exclusive, and one of them is required.
                If chkLB001002.Checked = False And chkLB001003.Checked = False Then
                    ' The box has only an OK button and its reply is not read, so False is
                    ' returned and the row must be corrected before the record can be saved.
                    MsgBox("Indicare almeno uno tra i campi 2 Unità immobiliare intera e 3 Unità immobiliare parziale.", vbExclamation, "Controllo")
                    tabCertificazione.SelectedTabPage = tabL
                    UiTabPageL.SelectedTabPage = UiTabPageL1
                    chkLB001002.Focus()
                    ControllaDati = False
                    Exit Function
                End If

                ' Both ticks together block just as none does, so exactly one of the two must be
                ' ticked.
                If chkLB001002.Checked = True And chkLB001003.Checked = True Then
                    MsgBox("Campo 2 Unità immobiliare intera e 3 Unità immobiliare parziale sono alternativi.", vbExclamation, "Controllo")
                    tabCertificazione.SelectedTabPage = tabL
                    UiTabPageL.SelectedTabPage = UiTabPageL1
                    chkLB001002.Focus()
                    ControllaDati = False
                    Exit Function
                End If

                ' The contract year is tested on the combo's displayed text, not on its value, and
                ' is not checked as a year.
                If cmbLB001004.Text = "" Then
                    MsgBox("Campo 4 - Anno del contratto obbligatorio", vbExclamation, "Controllo")
                    tabCertificazione.SelectedTabPage = tabL
                    UiTabPageL.SelectedTabPage = UiTabPageL1
                    cmbLB001004.Focus()
                    ControllaDati = False
                    Exit Function
                End If

                ' Contract duration must be from 1 to 365 days; exactly 365 passes.
                If CDecVS(txtLB001005.Text) = 0 Then
                    MsgBox("Campo 5 - Durata del contratto obbligatorio", vbExclamation, "Controllo")
                    tabCertificazione.SelectedTabPage = tabL
                    UiTabPageL.SelectedTabPage = UiTabPageL1
                    txtLB001005.Focus()
                    ControllaDati = False
                    Exit Function
                End If

                ' Reached only after the zero test, so the duration is nonzero here; 366 and above
                ' block.
                If CDecVS(txtLB001005.Text) > 365 Then
                    MsgBox("Campo 5 - Durata del contratto non può essere superiore a 365 gg", vbExclamation, "Controllo")
                    tabCertificazione.SelectedTabPage = tabL
                    UiTabPageL.SelectedTabPage = UiTabPageL1
                    txtLB001005.Focus()
                    ControllaDati = False
                    Exit Function
                End If

                ' Trim makes a code of spaces count as missing. The code is not looked up among
                ' the comuni.
                If Trim(txtLB001008.Text) = "" Then
                    MsgBox("Campo 8 - Codice comune obbligatorio", vbExclamation, "Controllo")
                    tabCertificazione.SelectedTabPage = tabL
                    UiTabPageL.SelectedTabPage = UiTabPageL1
                    txtLB001008.Focus()
                    ControllaDati = False
                    Exit Function
                End If

                If Trim(txtLB001010.Text) = "" Then
                    MsgBox("Campo 10 - Indirizzo obbligatorio", vbExclamation, "Controllo")
                    tabCertificazione.SelectedTabPage = tabL
                    UiTabPageL.SelectedTabPage = UiTabPageL1
                    txtLB001010.Focus()
                    ControllaDati = False
                    Exit Function
                End If


                ' The amount and withholding controls end in 19 and 20, but the messages number
                ' them 14 and 15, and 114 and 115 and so on in the later rows.
                If CDecVS(txtLB001019.Text) = 0 Then
                    MsgBox("Campo 14 - Importo corrispettivo obbligatorio", vbExclamation, "Controllo")
                    tabCertificazione.SelectedTabPage = tabL
                    UiTabPageL.SelectedTabPage = UiTabPageL1
                    txtLB001019.Focus()
                    ControllaDati = False
                    Exit Function
                End If

                ' Amount and withholding must both be nonzero, so a row with an amount but no
                ' withholding cannot be saved.
                If CDecVS(txtLB001020.Text) = 0 Then
                    MsgBox("Campo 15 - Ritenuta operata obbligatorio", vbExclamation, "Controllo")
                    tabCertificazione.SelectedTabPage = tabL
                    UiTabPageL.SelectedTabPage = UiTabPageL1
                    txtLB001020.Focus()
                    ControllaDati = False
                    Exit Function
                End If

            End If

            ' The same checks for the second rental row, on the same sub-tab as the first.
            If CDecVS(txtLB001101.Text) <> 0 Then

                ' The second row repeats the first row's tests on the controls numbered 101 to
                ' 120.
                If chkLB001102.Checked = False And chkLB001103.Checked = False Then
                    MsgBox("Indicare almeno uno tra i campi 102 Unità immobiliare intera e 103 Unità immobiliare parziale.", vbExclamation, "Controllo")
                    tabCertificazione.SelectedTabPage = tabL
                    UiTabPageL.SelectedTabPage = UiTabPageL1
                    chkLB001102.Focus()
                    ControllaDati = False
                    Exit Function
                End If

                If chkLB001102.Checked = True And chkLB001103.Checked = True Then
                    MsgBox("Campo 102 Unità immobiliare intera e 103 Unità immobiliare parziale sono alternativi.", vbExclamation, "Controllo")
                    tabCertificazione.SelectedTabPage = tabL
                    UiTabPageL.SelectedTabPage = UiTabPageL1
                    chkLB001102.Focus()
                    ControllaDati = False
                    Exit Function
                End If

                If cmbLB001104.Text = "" Then
                    MsgBox("Campo 104 - Anno del contratto obbligatorio", vbExclamation, "Controllo")
                    tabCertificazione.SelectedTabPage = tabL
                    UiTabPageL.SelectedTabPage = UiTabPageL1
                    cmbLB001104.Focus()
                    ControllaDati = False
                    Exit Function
                End If

                If CDecVS(txtLB001105.Text) = 0 Then
                    MsgBox("Campo 105 - Durata del contratto obbligatorio", vbExclamation, "Controllo")
                    tabCertificazione.SelectedTabPage = tabL
                    UiTabPageL.SelectedTabPage = UiTabPageL1
                    txtLB001105.Focus()
                    ControllaDati = False
                    Exit Function
                End If

                If CDecVS(txtLB001105.Text) > 365 Then
                    MsgBox("Campo 105 - Durata del contratto non può essere superiore a 365 gg", vbExclamation, "Controllo")
                    tabCertificazione.SelectedTabPage = tabL
                    UiTabPageL.SelectedTabPage = UiTabPageL1
                    txtLB001105.Focus()
                    ControllaDati = False
                    Exit Function
                End If

                If Trim(txtLB001108.Text) = "" Then
                    MsgBox("Campo 108 - Codice comune obbligatorio", vbExclamation, "Controllo")
                    tabCertificazione.SelectedTabPage = tabL
                    UiTabPageL.SelectedTabPage = UiTabPageL1
                    txtLB001108.Focus()
                    ControllaDati = False
                    Exit Function
                End If

                If Trim(txtLB001110.Text) = "" Then
                    MsgBox("Campo 110 - Indirizzo obbligatorio", vbExclamation, "Controllo")
                    tabCertificazione.SelectedTabPage = tabL
                    UiTabPageL.SelectedTabPage = UiTabPageL1
                    txtLB001110.Focus()
                    ControllaDati = False
                    Exit Function
                End If


                If CDecVS(txtLB001119.Text) = 0 Then
                    MsgBox("Campo 114 - Importo corrispettivo obbligatorio", vbExclamation, "Controllo")
                    tabCertificazione.SelectedTabPage = tabL
                    UiTabPageL.SelectedTabPage = UiTabPageL1
                    txtLB001119.Focus()
                    ControllaDati = False
                    Exit Function
                End If

                If CDecVS(txtLB001120.Text) = 0 Then
                    MsgBox("Campo 115 - Ritenuta operata obbligatorio", vbExclamation, "Controllo")
                    tabCertificazione.SelectedTabPage = tabL
                    UiTabPageL.SelectedTabPage = UiTabPageL1
                    txtLB001120.Focus()
                    ControllaDati = False
                    Exit Function
                End If

            End If

            ' Third row: controls numbered 201 to 220, still on the first rental sub-page, so
            ' focus on a failure lands there.
            If CDecVS(txtLB001201.Text) <> 0 Then

                If chkLB001202.Checked = False And chkLB001203.Checked = False Then
                    MsgBox("Indicare almeno uno tra i campi 202 Unità immobiliare intera e 203 Unità immobiliare parziale.", vbExclamation, "Controllo")
                    tabCertificazione.SelectedTabPage = tabL
                    UiTabPageL.SelectedTabPage = UiTabPageL1
                    chkLB001202.Focus()
                    ControllaDati = False
                    Exit Function
                End If

                If chkLB001202.Checked = True And chkLB001203.Checked = True Then
                    MsgBox("Campo 202 Unità immobiliare intera e 203 Unità immobiliare parziale sono alternativi.", vbExclamation, "Controllo")
                    tabCertificazione.SelectedTabPage = tabL
                    UiTabPageL.SelectedTabPage = UiTabPageL1
                    chkLB001202.Focus()
                    ControllaDati = False
                    Exit Function
                End If

                If cmbLB001204.Text = "" Then
                    MsgBox("Campo 204 - Anno del contratto obbligatorio", vbExclamation, "Controllo")
                    tabCertificazione.SelectedTabPage = tabL
                    UiTabPageL.SelectedTabPage = UiTabPageL1
                    cmbLB001204.Focus()
                    ControllaDati = False
                    Exit Function
                End If

                If CDecVS(txtLB001205.Text) = 0 Then
                    MsgBox("Campo 205 - Durata del contratto obbligatorio", vbExclamation, "Controllo")
                    tabCertificazione.SelectedTabPage = tabL
                    UiTabPageL.SelectedTabPage = UiTabPageL1
                    txtLB001205.Focus()
                    ControllaDati = False
                    Exit Function
                End If

                If CDecVS(txtLB001205.Text) > 365 Then
                    MsgBox("Campo 205 - Durata del contratto non può essere superiore a 365 gg", vbExclamation, "Controllo")
                    tabCertificazione.SelectedTabPage = tabL
                    UiTabPageL.SelectedTabPage = UiTabPageL1
                    txtLB001205.Focus()
                    ControllaDati = False
                    Exit Function
                End If

                If Trim(txtLB001208.Text) = "" Then
                    MsgBox("Campo 208 - Codice comune obbligatorio", vbExclamation, "Controllo")
                    tabCertificazione.SelectedTabPage = tabL
                    UiTabPageL.SelectedTabPage = UiTabPageL1
                    txtLB001208.Focus()
                    ControllaDati = False
                    Exit Function
                End If

                If Trim(txtLB001210.Text) = "" Then
                    MsgBox("Campo 210 - Indirizzo obbligatorio", vbExclamation, "Controllo")
                    tabCertificazione.SelectedTabPage = tabL
                    UiTabPageL.SelectedTabPage = UiTabPageL1
                    txtLB001210.Focus()
                    ControllaDati = False
                    Exit Function
                End If


                If CDecVS(txtLB001219.Text) = 0 Then
                    MsgBox("Campo 214 - Importo corrispettivo obbligatorio", vbExclamation, "Controllo")
                    tabCertificazione.SelectedTabPage = tabL
                    UiTabPageL.SelectedTabPage = UiTabPageL1
                    txtLB001219.Focus()
                    ControllaDati = False
                    Exit Function
                End If

                If CDecVS(txtLB001220.Text) = 0 Then
                    MsgBox("Campo 215 - Ritenuta operata obbligatorio", vbExclamation, "Controllo")
                    tabCertificazione.SelectedTabPage = tabL
                    UiTabPageL.SelectedTabPage = UiTabPageL1
                    txtLB001220.Focus()
                    ControllaDati = False
                    Exit Function
                End If

            End If

            ' The fourth and fifth rows live on the second rental sub-tab.
            If CDecVS(txtLB001301.Text) <> 0 Then

                If chkLB001302.Checked = False And chkLB001303.Checked = False Then
                    MsgBox("Indicare almeno uno tra i campi 302 Unità immobiliare intera e 303 Unità immobiliare parziale.", vbExclamation, "Controllo")
                    tabCertificazione.SelectedTabPage = tabL
                    ' Every test of this row and the next selects UiTabPageL2, whereas the first
                    ' three rows select UiTabPageL1.
                    UiTabPageL.SelectedTabPage = UiTabPageL2
                    chkLB001302.Focus()
                    ControllaDati = False
                    Exit Function
                End If

                If chkLB001302.Checked = True And chkLB001303.Checked = True Then
                    MsgBox("Campo 302 Unità immobiliare intera e 303 Unità immobiliare parziale sono alternativi.", vbExclamation, "Controllo")
                    tabCertificazione.SelectedTabPage = tabL
                    UiTabPageL.SelectedTabPage = UiTabPageL2
                    chkLB001302.Focus()
                    ControllaDati = False
                    Exit Function
                End If

                If cmbLB001304.Text = "" Then
                    MsgBox("Campo 304 - Anno del contratto obbligatorio", vbExclamation, "Controllo")
                    tabCertificazione.SelectedTabPage = tabL
                    UiTabPageL.SelectedTabPage = UiTabPageL2
                    cmbLB001304.Focus()
                    ControllaDati = False
                    Exit Function
                End If

                If CDecVS(txtLB001305.Text) = 0 Then
                    MsgBox("Campo 305 - Durata del contratto obbligatorio", vbExclamation, "Controllo")
                    tabCertificazione.SelectedTabPage = tabL
                    UiTabPageL.SelectedTabPage = UiTabPageL2
                    txtLB001305.Focus()
                    ControllaDati = False
                    Exit Function
                End If

                If CDecVS(txtLB001305.Text) > 365 Then
                    MsgBox("Campo 305 - Durata del contratto non può essere superiore a 365 gg", vbExclamation, "Controllo")
                    tabCertificazione.SelectedTabPage = tabL
                    UiTabPageL.SelectedTabPage = UiTabPageL2
                    txtLB001305.Focus()
                    ControllaDati = False
                    Exit Function
                End If


                If Trim(txtLB001308.Text) = "" Then
                    MsgBox("Campo 308 - Codice comune obbligatorio", vbExclamation, "Controllo")
                    tabCertificazione.SelectedTabPage = tabL
                    UiTabPageL.SelectedTabPage = UiTabPageL2
                    txtLB001308.Focus()
                    ControllaDati = False
                    Exit Function
                End If

                If Trim(txtLB001310.Text) = "" Then
                    MsgBox("Campo 310 - Indirizzo obbligatorio", vbExclamation, "Controllo")
                    tabCertificazione.SelectedTabPage = tabL
                    UiTabPageL.SelectedTabPage = UiTabPageL2
                    txtLB001310.Focus()
                    ControllaDati = False
                    Exit Function
                End If


                If CDecVS(txtLB001319.Text) = 0 Then
                    MsgBox("Campo 314 - Importo corrispettivo obbligatorio", vbExclamation, "Controllo")
                    tabCertificazione.SelectedTabPage = tabL
                    UiTabPageL.SelectedTabPage = UiTabPageL2
                    txtLB001319.Focus()
                    ControllaDati = False
                    Exit Function
                End If

                If CDecVS(txtLB001320.Text) = 0 Then
                    MsgBox("Campo 315 - Ritenuta operata obbligatorio", vbExclamation, "Controllo")
                    tabCertificazione.SelectedTabPage = tabL
                    UiTabPageL.SelectedTabPage = UiTabPageL2
                    txtLB001320.Focus()
                    ControllaDati = False
                    Exit Function
                End If

            End If

            ' Fifth and last row, controls numbered 401 to 420; no row after it is examined here.
            If CDecVS(txtLB001401.Text) <> 0 Then

                If chkLB001402.Checked = False And chkLB001403.Checked = False Then
                    MsgBox("Indicare almeno uno tra i campi 402 Unità immobiliare intera e 403 Unità immobiliare parziale.", vbExclamation, "Controllo")
                    tabCertificazione.SelectedTabPage = tabL
                    UiTabPageL.SelectedTabPage = UiTabPageL2
                    chkLB001402.Focus()
                    ControllaDati = False
                    Exit Function
                End If

                If chkLB001402.Checked = True And chkLB001403.Checked = True Then
                    MsgBox("Campo 402 Unità immobiliare intera e 403 Unità immobiliare parziale sono alternativi.", vbExclamation, "Controllo")
                    tabCertificazione.SelectedTabPage = tabL
                    UiTabPageL.SelectedTabPage = UiTabPageL2
                    chkLB001402.Focus()
                    ControllaDati = False
                    Exit Function
                End If

                If cmbLB001404.Text = "" Then
                    MsgBox("Campo 404 - Anno del contratto obbligatorio", vbExclamation, "Controllo")
                    tabCertificazione.SelectedTabPage = tabL
                    UiTabPageL.SelectedTabPage = UiTabPageL2
                    cmbLB001404.Focus()
                    ControllaDati = False
                    Exit Function
                End If

                If CDecVS(txtLB001405.Text) = 0 Then
                    MsgBox("Campo 405 - Durata del contratto obbligatorio", vbExclamation, "Controllo")
                    tabCertificazione.SelectedTabPage = tabL
                    UiTabPageL.SelectedTabPage = UiTabPageL2
                    txtLB001405.Focus()
                    ControllaDati = False
                    Exit Function
                End If

                If CDecVS(txtLB001405.Text) > 365 Then
                    MsgBox("Campo 405 - Durata del contratto non può essere superiore a 365 gg", vbExclamation, "Controllo")
                    tabCertificazione.SelectedTabPage = tabL
                    UiTabPageL.SelectedTabPage = UiTabPageL2
                    txtLB001405.Focus()
                    ControllaDati = False
                    Exit Function
                End If

                If Trim(txtLB001408.Text) = "" Then
                    MsgBox("Campo 408 - Codice comune obbligatorio", vbExclamation, "Controllo")
                    tabCertificazione.SelectedTabPage = tabL
                    UiTabPageL.SelectedTabPage = UiTabPageL2
                    txtLB001408.Focus()
                    ControllaDati = False
                    Exit Function
                End If

                If Trim(txtLB001410.Text) = "" Then
                    MsgBox("Campo 410 - Indirizzo obbligatorio", vbExclamation, "Controllo")
                    tabCertificazione.SelectedTabPage = tabL
                    UiTabPageL.SelectedTabPage = UiTabPageL2
                    txtLB001410.Focus()
                    ControllaDati = False
                    Exit Function
                End If

                If CDecVS(txtLB001419.Text) = 0 Then
                    MsgBox("Campo 414 - Importo corrispettivo obbligatorio", vbExclamation, "Controllo")
                    tabCertificazione.SelectedTabPage = tabL
                    UiTabPageL.SelectedTabPage = UiTabPageL2
                    txtLB001419.Focus()
                    ControllaDati = False
                    Exit Function
                End If

                If CDecVS(txtLB001420.Text) = 0 Then
                    MsgBox("Campo 415 - Ritenuta operata obbligatorio", vbExclamation, "Controllo")
                    tabCertificazione.SelectedTabPage = tabL
                    UiTabPageL.SelectedTabPage = UiTabPageL2
                    txtLB001420.Focus()
                    ControllaDati = False
                    Exit Function
                End If

            End If


        End If


        ' Normal exit. Without it, control would fall into the error handler after the last check.
        Exit Function

' Errors from any check land here. The procedure name passed on is the form's caption followed by
' ControllaDati, so the message shows which form raised the error.
ControllaDati_Err:
        ' Put back the default cursor and re-enable the form, in case the error left a wait cursor
        ' or a disabled form. Nothing else in this function would restore them on this path.
        Cursor.Current = Windows.Forms.Cursors.Default : Me.Enabled = True
        ' Any reply other than "N" resumes with the statement after the one that failed. A reply
        ' of "N" reaches End, which terminates the whole application, not just this check.
        If basGestioneErrore.GestioneERRORE(Err.Number, Err.Description, Me.Text & " ControllaDati", False) <> "N" Then Resume Next
        End


    End Function

End Class
