Imports DevExpress.XtraEditors
Imports DevExpress.Utils
Imports CU2026.RegistrazioneCU2026

Partial Public Class frmCU
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Copies what is on the form into shared storage: the header slots of Dato and the fields of
    ''' each section. Nothing is computed or validated here beyond defaults for empty combos, blank
    ''' dates and the month masks. Sections L, H and G are copied only while their checkbox is
    ''' ticked. An unticked section leaves its fields untouched, so whatever an earlier save or load
    ''' put there stays in storage.
    ''' </summary>
    Private Sub Salva()

' Any run-time error in this routine, such as CInt failing on a combo value that is not numeric,
' jumps to Errore. GestioneERRORE's answer then decides whether the save stops there or resumes at
' the statement after the one that failed. A single bad field therefore does not by itself abandon
' the ones after it.
On Error GoTo Errore

        ' Slot 0 is set to "1" on every save. Slots 31, 33 and 34 are not written in this routine
        ' and keep whatever they held.
        Dato(0) = "1"

        ' Text fields are stored exactly as typed. No trimming, case change or length check
        ' happens in this routine.
        Dato(1) = txtCF.Text
        ' Dato(2) and Dato(3) are the slots Rigo reads back into txtCOGNOME and txtNOME in edit
        ' mode, so a save followed by a reload of the same row puts the text back into the same
        ' boxes unchanged.
        Dato(2) = txtCOGNOME.Text
        Dato(3) = txtNOME.Text

        ' Comparing an Object with = Nothing is a value comparison in VB, so both a null EditValue
        ' and an empty string take the default branch. Any other value is stored through implicit
        ' conversion.
        If cmbSESSO.EditValue = Nothing Then
            ' An unselected sex combo becomes an empty string here. In edit mode Rigo assigns
            ' Dato(4) straight back to cmbSESSO.EditValue, so a row saved with no selection
            ' reopens with an empty EditValue and takes this branch again on the next save.
            Dato(4) = ""
        Else
            Dato(4) = cmbSESSO.EditValue
        End If

        ' The raw box text is assigned first and only afterwards compared with the empty mask. The
        ' cleanup works on the slot itself, so it has to stay after this assignment.
        Dato(5) = txtDATANASCITA.Text
        ' "__/__/____" is the text of the masked date box when nothing has been typed, and such a
        ' date is stored as an empty string. The match is exact, so a partly typed date such as
        ' "12/__/____" is stored as it stands.
        If Dato(5) = "__/__/____" Then Dato(5) = ""
        ' The birth municipality and its province are separate slots. Dato(7) holds whatever
        ' txtPRNASCITA shows, whether txtComune_LostFocus filled it or it was typed. Nothing here
        ' checks that it belongs to the municipality in Dato(6).
        Dato(6) = txtCOMUNENASCITA.Text
        Dato(7) = txtPRNASCITA.Text

        ' Same empty-string fallback as Dato(4). In edit mode Rigo hands Dato(8) back to
        ' cmbCATECORIEPARTICOLARI.EditValue.
        If cmbCATECORIEPARTICOLARI.EditValue = Nothing Then
            Dato(8) = ""
        Else
            Dato(8) = cmbCATECORIEPARTICOLARI.EditValue
        End If

        ' Unlike the neighbouring combos, an unselected value here is stored as "0" rather than an
        ' empty string.
        If cmbEVENTIECCEZ.EditValue = Nothing Then
            ' Worked case: with nothing picked in cmbEVENTIECCEZ, Dato(9) becomes "0". With any
            ' other EditValue, the value itself is stored. In edit mode Rigo assigns the slot
            ' straight back to the combo's EditValue.
            Dato(9) = "0"
        Else
            Dato(9) = cmbEVENTIECCEZ.EditValue
        End If

        ' The exclusion-case combo returns to the empty-string fallback used by Dato(4) and
        ' Dato(8).
        If cmbCASIDIESCLUSIONE.EditValue = Nothing Then
            Dato(10) = ""
        Else
            Dato(10) = cmbCASIDIESCLUSIONE.EditValue
        End If

        ' Slots are addressed by index, so the order in which different slots are assigned does
        ' not matter.
        Dato(37) = txtSTATOESTERO.Text

        ' Dato(11) to Dato(13) take the name, province and code of the 2025 municipality. They
        ' agree with each other only as far as the KeyPress and LostFocus handlers made them agree
        ' on screen. This routine does not derive the code or province from the name.
        Dato(11) = txtCOMUNE2025.Text
        Dato(12) = txtPR2025.Text
        Dato(13) = txtCODICECOMUNE2025.Text

        ' Same three-slot layout for the 2026 municipality, in Dato(14) to Dato(16). In edit mode
        ' Rigo reloads them into the same three boxes.
        Dato(14) = txtCOMUNE2026.Text
        Dato(15) = txtPR2026.Text
        Dato(16) = txtCODICECOMUNE2026.Text

        ' Dato(17) to Dato(20) map one to one onto four text boxes. Dato(39), which Rigo reads
        ' between Dato(19) and Dato(20), is written further down with the other checkboxes.
        Dato(17) = txtRCF.Text
        Dato(18) = txtECF.Text
        Dato(19) = txtELOCALITA.Text
        Dato(20) = txtEINDIRIZZO.Text

        ' The state-code combo uses the empty-string fallback. Rigo restores Dato(21) into
        ' cmbECODICESTATO.EditValue, so the same fallback applies again on the next save.
        If cmbECODICESTATO.EditValue = Nothing Then
            Dato(21) = ""
        Else
            Dato(21) = cmbECODICESTATO.EditValue
        End If

        ' The checkbox's Boolean state is assigned to the slot. Rigo assigns Dato(32) straight
        ' back to chkENORESSHUMAKER.Checked, so whatever form the slot keeps must convert back to
        ' a Boolean for a reload to succeed.
        Dato(32) = chkENORESSHUMAKER.Checked

        ' Dato(22), Dato(23) and Dato(35) record which of the G, H and L sections were ticked at
        ' save time. Rigo takes those three flags from its own parameters rather than from these
        ' slots, so what a reload shows depends on the values its caller passes in.
        Dato(22) = chkQuadroG.Checked
        Dato(23) = chkQuadroH.Checked
        Dato(35) = chkQuadroL.Checked

        ' Dato(24) receives the form-level flag exactly as it stands at save time; this routine
        ' only reads it.
        Dato(24) = DatoAnomaloDettagli

        ' Rigo reads Dato(25) back into txtORDINEINTERNO in edit mode, after the checkboxes and
        ' before the module counters.
        Dato(25) = txtORDINEINTERNO.Text


        ' Dato(26) receives the up-down's Maximum, while NModuloQG receives its current Value, and
        ' the two can differ. With the section unticked both are 0. H and L below follow the same
        ' pattern.
        If chkQuadroG.Checked Then
            ' Worked case: with udNModuliG at Maximum 3 and Value 2, Dato(26) becomes 3 and
            ' NModuloQG becomes 2. On reload Rigo sets both Maximum and Value of udNModuliG to
            ' Dato(26), so the form reopens on module 3.
            Dato(26) = udNModuliG.Maximum
            ' cmdOk passes NModuloQH, NModuloQG and NModuloQL to frmModello.AggiungiRiga right
            ' after its last Salva. So these three values must be set on every save, including the
            ' 0 written for an unticked section.
            NModuloQG = udNModuliG.Value

        Else
            ' A stored 0 is raised to 1 by Rigo when it is told that G is present. So a row saved
            ' with G unticked and later reloaded with G ticked starts with a single module.
            Dato(26) = 0
            NModuloQG = 0
        End If

        If chkQuadroH.Checked Then
            ' On cmdOk's extra-module path this runs twice. Worked case: after the first Salva,
            ' Dato(27) is 2. cmdOk then raises udNModuliH to Maximum 3 and Value 3, and the second
            ' Salva sets Dato(27) to 3 and NModuloQH to 3, pointing at the new module.
            Dato(27) = udNModuliH.Maximum
            NModuloQH = udNModuliH.Value
        Else
            Dato(27) = 0
            NModuloQH = 0
        End If

        If chkQuadroL.Checked Then
            ' L's module count goes to Dato(36), not beside G's and H's counts in Dato(26) and
            ' Dato(27). Rigo reads it back from Dato(36) as well, raising 0 to 1 when L is
            ' present.
            Dato(36) = udNModuliL.Maximum
            NModuloQL = udNModuliL.Value
        Else
            Dato(36) = 0
            NModuloQL = 0
        End If

        ' When TipoModello is "0", the submission type and both protocol slots get fixed values.
        ' The option buttons and the protocol boxes are ignored, even if they hold data.
        If TipoModello = "0" Then
            ' With TipoModello "0", Rigo also keeps grpTIPOINVIO hidden, so these fixed values are
            ' never shown through the option buttons. Rigo's Select Case ignores "0" in any case.
            Dato(28) = "0"  'Tipo di invio
            Dato(29) = "0"
            ' Rigo still writes Dato(29) and Dato(30) back into txtPROTOCOLLO_SOST_ANN and
            ' txtPROTOCOLLO, so after a reload those boxes show "0" and "000000". The next save in
            ' this branch overwrites them with the same constants again.
            Dato(30) = "000000"
        Else
            ' Otherwise Dato(28) starts at "0" and is replaced only if one of the two option
            ' buttons is checked; with neither checked it stays "0". The protocol numbers are
            ' stored as typed, with no padding to the six characters used in the fixed branch.
            Dato(28) = "0"
            ' The two tests run in order. If both buttons were checked, the second assignment runs
            ' last and "2" is kept. With only the first checked, the slot ends as "1".
            If optTipoInvio_1.Checked Then Dato(28) = "1"   'Tipo di invio
            If optTipoInvio_2.Checked Then Dato(28) = "2"   'Tipo di invio
            ' The protocol boxes are read whatever the option buttons say. So a row can be stored
            ' with a submission type of "0" and non-empty protocol numbers.
            Dato(29) = txtPROTOCOLLO_SOST_ANN.Text
            Dato(30) = txtPROTOCOLLO.Text
        End If

        ' Rigo restores Dato(38) in both new and edit mode. Dato(39) and Dato(40) are restored
        ' only in edit mode, so for a new row those two checkboxes keep their designer state until
        ' saved.
        Dato(38) = chkFLAGCONFERMA.Checked
        Dato(39) = chkELUOGOATTINENZA.Checked
        Dato(40) = chkEFRONTALIERE.Checked

        ' Five groups with the same shape follow: LB0010.., LB0011.., LB0012.., LB0013.. and
        ' LB0014... In each, 01, 05, 19 and 20 go through CDecVS, and 02, 03 and 21 are checkbox
        ' states. Field 04 is a combo stored as an Integer, with 0 for no selection, and 06 to 13
        ' and 22 are copied as text. A change to one group's layout has to be repeated in the
        ' other four.
        If chkQuadroL.Checked Then

            ' With chkQuadroL unticked, everything down to LB001422 is skipped. The LB variables
            ' then keep the values from the last save in which L was ticked, while NModuloQL is 0
            ' at the same time.
            LB001001 = CDecVS(txtLB001001.Text)
            LB001002 = chkLB001002.Checked
            LB001003 = chkLB001003.Checked
            If cmbLB001004.EditValue = Nothing Then
                LB001004 = 0
            Else
                ' CInt raises an error on a non-numeric value, which goes to Errore. A numeric
                ' string with a fraction is rounded to even, so "2.5" gives 2 and "3.5" gives 4.
                LB001004 = CInt(cmbLB001004.EditValue)
            End If
            LB001005 = CDecVS(txtLB001005.Text)
            ' txtComune_LostFocus fills txtLB001007 and txtLB001008 from txtLB001006 only when
            ' they are empty. Here all three are copied as they stand, whether they came from that
            ' lookup or were typed.
            LB001006 = txtLB001006.Text
            LB001007 = txtLB001007.Text
            LB001008 = txtLB001008.Text
            LB001009 = txtLB001009.Text
            LB001010 = txtLB001010.Text
            LB001011 = txtLB001011.Text
            LB001012 = txtLB001012.Text
            LB001013 = txtLB001013.Text
            LB001019 = CDecVS(txtLB001019.Text)
            LB001020 = CDecVS(txtLB001020.Text)
            LB001021 = chkLB001021.Checked
            LB001022 = txtLB001022.Text


            ' Second row: the same nineteen assignments as the LB0010 row, with 11 in place of 10
            ' in every control and variable name. Each row reads only its own controls, so one
            ' row's failed CInt does not alter another row's values.
            LB001101 = CDecVS(txtLB001101.Text)
            LB001102 = chkLB001102.Checked
            LB001103 = chkLB001103.Checked
            If cmbLB001104.EditValue = Nothing Then
                LB001104 = 0
            Else
                LB001104 = CInt(cmbLB001104.EditValue)
            End If
            LB001105 = CDecVS(txtLB001105.Text)
            LB001106 = txtLB001106.Text
            LB001107 = txtLB001107.Text
            LB001108 = txtLB001108.Text
            LB001109 = txtLB001109.Text
            LB001110 = txtLB001110.Text
            LB001111 = txtLB001111.Text
            LB001112 = txtLB001112.Text
            LB001113 = txtLB001113.Text
            LB001119 = CDecVS(txtLB001119.Text)
            LB001120 = CDecVS(txtLB001120.Text)
            LB001121 = chkLB001121.Checked
            LB001122 = txtLB001122.Text

            ' Third row, LB0012, in the same shape. Its municipality box txtLB001206 also has a
            ' LostFocus lookup that fills txtLB001207 and txtLB001208 when they are empty.
            LB001201 = CDecVS(txtLB001201.Text)
            LB001202 = chkLB001202.Checked
            LB001203 = chkLB001203.Checked
            If cmbLB001204.EditValue = Nothing Then
                LB001204 = 0
            Else
                LB001204 = CInt(cmbLB001204.EditValue)
            End If
            LB001205 = CDecVS(txtLB001205.Text)
            LB001206 = txtLB001206.Text
            LB001207 = txtLB001207.Text
            LB001208 = txtLB001208.Text
            LB001209 = txtLB001209.Text
            LB001210 = txtLB001210.Text
            LB001211 = txtLB001211.Text
            LB001212 = txtLB001212.Text
            LB001213 = txtLB001213.Text
            LB001219 = CDecVS(txtLB001219.Text)
            LB001220 = CDecVS(txtLB001220.Text)
            LB001221 = chkLB001221.Checked
            LB001222 = txtLB001222.Text


            ' Fourth row, LB0013, same shape and the same LostFocus lookup from txtLB001306.
            LB001301 = CDecVS(txtLB001301.Text)
            LB001302 = chkLB001302.Checked
            LB001303 = chkLB001303.Checked
            If cmbLB001304.EditValue = Nothing Then
                LB001304 = 0
            Else
                LB001304 = CInt(cmbLB001304.EditValue)
            End If
            LB001305 = CDecVS(txtLB001305.Text)
            LB001306 = txtLB001306.Text
            LB001307 = txtLB001307.Text
            LB001308 = txtLB001308.Text
            LB001309 = txtLB001309.Text
            LB001310 = txtLB001310.Text
            LB001311 = txtLB001311.Text
            LB001312 = txtLB001312.Text
            LB001313 = txtLB001313.Text
            LB001319 = CDecVS(txtLB001319.Text)
            LB001320 = CDecVS(txtLB001320.Text)
            LB001321 = chkLB001321.Checked
            LB001322 = txtLB001322.Text

            ' Fifth and last L row. chkLB001402 is the checkbox declared at the top of the partial
            ' class, and its state goes into LB001402 like the 02 box of the other rows.
            LB001401 = CDecVS(txtLB001401.Text)
            LB001402 = chkLB001402.Checked
            LB001403 = chkLB001403.Checked

            If cmbLB001404.EditValue = Nothing Then
                LB001404 = 0
            Else
                LB001404 = CInt(cmbLB001404.EditValue)
            End If
            LB001405 = CDecVS(txtLB001405.Text)
            LB001406 = txtLB001406.Text
            LB001407 = txtLB001407.Text
            LB001408 = txtLB001408.Text
            LB001409 = txtLB001409.Text
            LB001410 = txtLB001410.Text
            LB001411 = txtLB001411.Text
            LB001412 = txtLB001412.Text
            LB001413 = txtLB001413.Text
            LB001419 = CDecVS(txtLB001419.Text)
            LB001420 = CDecVS(txtLB001420.Text)
            LB001421 = chkLB001421.Checked
            LB001422 = txtLB001422.Text

        End If

        ' Section H is copied only while chkQuadroH is ticked. Its combos are kept as text, so an
        ' empty AU001001, AU001031 or AU001033 is stored as "".
        If chkQuadroH.Checked Then

            ' The AU variables hold one set of H values, the one on screen. On cmdOk's
            ' extra-module path the second Salva overwrites them with the new module's starting
            ' values: an empty AU001001, the text "0" for AU001004, "25" for AU001006 and the
            ' formatted difference for AU001007.
            If cmbAU001001.EditValue = Nothing Then
                AU001001 = ""
            Else
                AU001001 = cmbAU001001.EditValue
            End If

            ' AU001002 is kept as typed text. AU001003 is stored as the checkbox's Boolean state.
            AU001002 = txtAU001002.Text
            AU001003 = chkAU001003.Checked
            ' On the extra-module path cmdOk sets txtAU001004 to "0" just before the second Salva,
            ' so this line then converts that text through CDecVS rather than anything typed.
            AU001004 = CDecVS(txtAU001004.Text)
            AU001005 = CDecVS(txtAU001005.Text)

            ' AU001006 falls back to "0" instead of an empty string, unlike the other text combos
            ' in this section.
            If cmbAU001006.EditValue = Nothing Then
                ' Worked case: on a fresh extra module cmdOk sets cmbAU001006 to "25", so the else
                ' branch stores "25". The "0" fallback applies only when the combo has no value at
                ' all.
                AU001006 = "0"
            Else
                AU001006 = cmbAU001006.EditValue
            End If

            ' On the extra-module path txtAU001007 holds FormatNumber(DiiferenzaH4H7, 2), so
            ' CDecVS receives that formatted text here on the second Salva, not a raw Decimal.
            AU001007 = CDecVS(txtAU001007.Text)
            AU001008 = CDecVS(txtAU001008.Text)
            AU001009 = CDecVS(txtAU001009.Text)
            AU001010 = CDecVS(txtAU001010.Text)
            AU001011 = CDecVS(txtAU001011.Text)
            AU001012 = CDecVS(txtAU001012.Text)
            AU001013 = CDecVS(txtAU001013.Text)
            AU001014 = CDecVS(txtAU001014.Text)
            AU001015 = CDecVS(txtAU001015.Text)
            AU001016 = CDecVS(txtAU001016.Text)
            AU001017 = CDecVS(txtAU001017.Text)
            AU001018 = CDecVS(txtAU001018.Text)
            AU001019 = CDecVS(txtAU001019.Text)
            AU001020 = CDecVS(txtAU001020.Text)
            ' AU001021 is not written here, so it keeps whatever it held before this save. The
            ' same holds for every AU number missing from the lists below, such as AU001023 to
            ' AU001028 and AU001043 to AU001051.
            AU001022 = CDecVS(txtAU001022.Text)
            ' AU001029, AU001030 and AU001032 are copied as text. They sit between the two text
            ' combos AU001031 and AU001033.
            AU001029 = txtAU001029.Text
            AU001030 = txtAU001030.Text
            If cmbAU001031.EditValue = Nothing Then
                AU001031 = ""
            Else
                AU001031 = cmbAU001031.EditValue
            End If
            AU001032 = txtAU001032.Text
            If cmbAU001033.EditValue = Nothing Then
                AU001033 = ""
            Else
                AU001033 = cmbAU001033.EditValue
            End If
            ' From here amounts go through CDecVS again, with one checkbox state, AU001036, in the
            ' middle.
            AU001034 = CDecVS(txtAU001034.Text)
            AU001035 = CDecVS(txtAU001035.Text)
            AU001036 = chkAU001036.Checked
            AU001037 = CDecVS(txtAU001037.Text)
            AU001038 = CDecVS(txtAU001038.Text)
            AU001039 = CDecVS(txtAU001039.Text)
            AU001040 = CDecVS(txtAU001040.Text)
            AU001041 = CDecVS(txtAU001041.Text)
            AU001042 = CDecVS(txtAU001042.Text)

            ' AU001052 is text. The amounts AU001053 to AU001062 follow it, then three text
            ' fields, AU001071 to AU001073.
            AU001052 = txtAU001052.Text
            AU001053 = CDecVS(txtAU001053.Text)
            AU001054 = CDecVS(txtAU001054.Text)
            AU001055 = CDecVS(txtAU001055.Text)
            AU001056 = CDecVS(txtAU001056.Text)
            AU001057 = CDecVS(txtAU001057.Text)
            AU001058 = CDecVS(txtAU001058.Text)
            AU001059 = CDecVS(txtAU001059.Text)
            AU001060 = CDecVS(txtAU001060.Text)
            AU001061 = CDecVS(txtAU001061.Text)
            AU001062 = CDecVS(txtAU001062.Text)
            AU001071 = txtAU001071.Text
            AU001072 = txtAU001072.Text
            AU001073 = txtAU001073.Text

            ' AU001101 and AU001105 are text. The rest of this run, and AU001131 to AU001138 after
            ' it, go through CDecVS.
            AU001101 = txtAU001101.Text
            AU001102 = CDecVS(txtAU001102.Text)
            AU001103 = CDecVS(txtAU001103.Text)
            AU001104 = CDecVS(txtAU001104.Text)
            AU001105 = txtAU001105.Text
            AU001106 = CDecVS(txtAU001106.Text)
            AU001107 = CDecVS(txtAU001107.Text)
            AU001108 = CDecVS(txtAU001108.Text)
            AU001131 = CDecVS(txtAU001131.Text)
            AU001132 = CDecVS(txtAU001132.Text)
            AU001133 = CDecVS(txtAU001133.Text)
            AU001134 = CDecVS(txtAU001134.Text)
            AU001135 = CDecVS(txtAU001135.Text)
            AU001136 = CDecVS(txtAU001136.Text)
            AU001137 = CDecVS(txtAU001137.Text)
            AU001138 = CDecVS(txtAU001138.Text)

        End If


        ' Everything from here to ANNOTAZIONI depends on chkQuadroG, including the DC, DF and DN
        ' groups. With G unticked none of them is refreshed.
        If chkQuadroG.Checked Then
            ' Each G amount box passes its text to CDecVS exactly as shown, blank or not. So what
            ' an empty box stores is decided by CDecVS, not by this routine.
            DB001001 = CDecVS(txtDB001001.Text)
            DB001002 = CDecVS(txtDB001002.Text)
            DB001003 = CDecVS(txtDB001003.Text)
            DB001004 = CDecVS(txtDB001004.Text)
            DB001005 = CDecVS(txtDB001005.Text)
            DB001006 = CDecVS(txtDB001006.Text)
            DB001007 = CDecVS(txtDB001007.Text)

            ' DB001008 and DB001009 are both copied as raw text, so the two mask checks that
            ' follow can compare the whole string.
            DB001008 = txtDB001008.Text
            DB001009 = txtDB001009.Text
            ' Both dates are read before either is cleaned up. An unfilled mask becomes an empty
            ' string, the same rule as for the birth date.
            If DB001008 = "__/__/____" Then DB001008 = ""
            If DB001009 = "__/__/____" Then DB001009 = ""

            ' DB001010 is stored as the checkbox's Boolean state.
            DB001010 = chkDB001010.Checked

            ' Combos read with CInt store 0 when nothing is selected, so no selection cannot be
            ' told apart from a selection whose value is 0. The text combos in this section,
            ' DB001051, DB001473, DB001486 and DB602001 to DB609001, store "" instead.
            If cmbDB001011.EditValue = Nothing Then
                DB001011 = 0
            Else
                DB001011 = CInt(cmbDB001011.EditValue)
            End If
            ' DB001012 and DB001013 are amounts read right after the first numeric combo of the
            ' section.
            DB001012 = CDecVS(txtDB001012.Text)
            DB001013 = CDecVS(txtDB001013.Text)

            ' DB001021 to DB001036 are sixteen consecutive amounts, all through CDecVS, with no
            ' gaps in the numbering.
            DB001021 = CDecVS(txtDB001021.Text)
            DB001022 = CDecVS(txtDB001022.Text)
            DB001023 = CDecVS(txtDB001023.Text)
            DB001024 = CDecVS(txtDB001024.Text)
            DB001025 = CDecVS(txtDB001025.Text)
            DB001026 = CDecVS(txtDB001026.Text)
            DB001027 = CDecVS(txtDB001027.Text)
            DB001028 = CDecVS(txtDB001028.Text)
            DB001029 = CDecVS(txtDB001029.Text)
            DB001030 = CDecVS(txtDB001030.Text)
            DB001031 = CDecVS(txtDB001031.Text)
            DB001032 = CDecVS(txtDB001032.Text)
            DB001033 = CDecVS(txtDB001033.Text)
            DB001034 = CDecVS(txtDB001034.Text)
            DB001035 = CDecVS(txtDB001035.Text)
            DB001036 = CDecVS(txtDB001036.Text)
            If cmbDB001051.EditValue = Nothing Then
                DB001051 = ""
            Else
                DB001051 = cmbDB001051.EditValue
            End If
            ' DB001052 is a checkbox state. DB001053 and DB001056 to DB001060 are not written here
            ' and keep their previous values.
            DB001052 = chkDB001052.Checked
            DB001054 = CDecVS(txtDB001054.Text)
            DB001055 = CDecVS(txtDB001055.Text)
            DB001061 = CDecVS(txtDB001061.Text)
            DB001062 = CDecVS(txtDB001062.Text)
            DB001063 = CDecVS(txtDB001063.Text)
            DB001064 = CDecVS(txtDB001064.Text)

            ' Amounts DB001071 to DB001075 and DB001081 to DB001084, closed by the text field
            ' DB001085. The same shape comes back later as DB001271 to DB001285.
            DB001071 = CDecVS(txtDB001071.Text)
            DB001072 = CDecVS(txtDB001072.Text)
            DB001073 = CDecVS(txtDB001073.Text)
            DB001074 = CDecVS(txtDB001074.Text)
            DB001075 = CDecVS(txtDB001075.Text)
            DB001081 = CDecVS(txtDB001081.Text)
            DB001082 = CDecVS(txtDB001082.Text)
            DB001083 = CDecVS(txtDB001083.Text)
            DB001084 = CDecVS(txtDB001084.Text)
            DB001085 = txtDB001085.Text

            ' DB001091 to DB001094, DB001101 to DB001102 and DB001111 to DB001112 are amounts. The
            ' run DB001291 to DB001312 further down repeats them with 2 in place of 0.
            DB001091 = CDecVS(txtDB001091.Text)
            DB001092 = CDecVS(txtDB001092.Text)
            DB001093 = CDecVS(txtDB001093.Text)
            DB001094 = CDecVS(txtDB001094.Text)
            DB001101 = CDecVS(txtDB001101.Text)
            DB001102 = CDecVS(txtDB001102.Text)
            DB001111 = CDecVS(txtDB001111.Text)
            DB001112 = CDecVS(txtDB001112.Text)

            ' In this group DB001123 and DB001128 are checkbox states and DB001125 is text; the
            ' others are amounts. DB001321 to DB001328 below have exactly the same shape.
            DB001121 = CDecVS(txtDB001121.Text)
            DB001122 = CDecVS(txtDB001122.Text)
            DB001123 = chkDB001123.Checked
            DB001124 = CDecVS(txtDB001124.Text)
            DB001125 = txtDB001125.Text
            DB001126 = CDecVS(txtDB001126.Text)
            DB001127 = CDecVS(txtDB001127.Text)
            DB001128 = chkDB001128.Checked

            ' Three runs of three amounts each: 131 to 133, 141 to 143 and 151 to 153.
            DB001131 = CDecVS(txtDB001131.Text)
            DB001132 = CDecVS(txtDB001132.Text)
            DB001133 = CDecVS(txtDB001133.Text)

            DB001141 = CDecVS(txtDB001141.Text)
            DB001142 = CDecVS(txtDB001142.Text)
            DB001143 = CDecVS(txtDB001143.Text)

            DB001151 = CDecVS(txtDB001151.Text)
            DB001152 = CDecVS(txtDB001152.Text)
            DB001153 = CDecVS(txtDB001153.Text)

            ' DB001161 to DB001166 are six consecutive amounts.
            DB001161 = CDecVS(txtDB001161.Text)
            DB001162 = CDecVS(txtDB001162.Text)
            DB001163 = CDecVS(txtDB001163.Text)
            DB001164 = CDecVS(txtDB001164.Text)
            DB001165 = CDecVS(txtDB001165.Text)
            DB001166 = CDecVS(txtDB001166.Text)

            ' From here to DB001333, each field mirrors the one numbered 200 lower with the same
            ' conversion. For example, DB001285 is text like DB001085, and DB001323 is a checkbox
            ' like DB001123.
            DB001261 = CDecVS(txtDB001261.Text)
            DB001262 = CDecVS(txtDB001262.Text)
            DB001263 = CDecVS(txtDB001263.Text)
            DB001264 = CDecVS(txtDB001264.Text)
            DB001271 = CDecVS(txtDB001271.Text)
            DB001272 = CDecVS(txtDB001272.Text)
            DB001273 = CDecVS(txtDB001273.Text)
            DB001274 = CDecVS(txtDB001274.Text)
            DB001275 = CDecVS(txtDB001275.Text)
            DB001281 = CDecVS(txtDB001281.Text)
            DB001282 = CDecVS(txtDB001282.Text)
            DB001283 = CDecVS(txtDB001283.Text)
            DB001284 = CDecVS(txtDB001284.Text)
            DB001285 = txtDB001285.Text
            DB001291 = CDecVS(txtDB001291.Text)
            DB001292 = CDecVS(txtDB001292.Text)
            DB001293 = CDecVS(txtDB001293.Text)
            DB001294 = CDecVS(txtDB001294.Text)
            DB001301 = CDecVS(txtDB001301.Text)
            DB001302 = CDecVS(txtDB001302.Text)
            DB001311 = CDecVS(txtDB001311.Text)
            DB001312 = CDecVS(txtDB001312.Text)
            DB001321 = CDecVS(txtDB001321.Text)
            DB001322 = CDecVS(txtDB001322.Text)
            DB001323 = chkDB001323.Checked
            DB001324 = CDecVS(txtDB001324.Text)
            DB001325 = txtDB001325.Text
            DB001326 = CDecVS(txtDB001326.Text)
            DB001327 = CDecVS(txtDB001327.Text)
            DB001328 = chkDB001328.Checked

            DB001331 = CDecVS(txtDB001331.Text)
            DB001332 = CDecVS(txtDB001332.Text)
            DB001333 = CDecVS(txtDB001333.Text)

            ' Six combo-and-amount pairs follow, 341/342 to 351/352. Each combo is converted with
            ' CInt and falls back to 0, and each amount goes through CDecVS. Worked case: a combo
            ' value of "3" stores 3, and nothing selected stores 0.
            If cmbDB001341.EditValue = Nothing Then
                DB001341 = 0
            Else
                DB001341 = CInt(cmbDB001341.EditValue)
            End If
            DB001342 = CDecVS(txtDB001342.Text)

            If cmbDB001343.EditValue = Nothing Then
                DB001343 = 0
            Else
                DB001343 = CInt(cmbDB001343.EditValue)
            End If
            DB001344 = CDecVS(txtDB001344.Text)
            If cmbDB001345.EditValue = Nothing Then
                DB001345 = 0
            Else
                DB001345 = CInt(cmbDB001345.EditValue)
            End If
            DB001346 = CDecVS(txtDB001346.Text)
            If cmbDB001347.EditValue = Nothing Then
                DB001347 = 0
            Else
                DB001347 = CInt(cmbDB001347.EditValue)
            End If
            DB001348 = CDecVS(txtDB001348.Text)
            If cmbDB001349.EditValue = Nothing Then
                DB001349 = 0
            Else
                DB001349 = CInt(cmbDB001349.EditValue)
            End If
            DB001350 = CDecVS(txtDB001350.Text)
            If cmbDB001351.EditValue = Nothing Then
                DB001351 = 0
            Else
                DB001351 = CInt(cmbDB001351.EditValue)
            End If
            DB001352 = CDecVS(txtDB001352.Text)


            ' DB001363 to DB001366 are skipped. Only 361, 362 and 367 to 376 are refreshed here.
            DB001361 = CDecVS(txtDB001361.Text)
            DB001362 = CDecVS(txtDB001362.Text)
            DB001367 = CDecVS(txtDB001367.Text)
            DB001368 = CDecVS(txtDB001368.Text)
            DB001369 = CDecVS(txtDB001369.Text)
            DB001370 = CDecVS(txtDB001370.Text)
            DB001371 = CDecVS(txtDB001371.Text)
            DB001372 = CDecVS(txtDB001372.Text)
            DB001373 = CDecVS(txtDB001373.Text)
            DB001374 = CDecVS(txtDB001374.Text)
            DB001375 = CDecVS(txtDB001375.Text)
            DB001376 = CDecVS(txtDB001376.Text)

            ' This combo keeps its value as text, with the string "0" as fallback, unlike the
            ' numeric combos around it that store the number 0.
            If cmbDB001377.EditValue = Nothing Then
                DB001377 = "0"
            Else
                DB001377 = cmbDB001377.EditValue
            End If

            ' Second guard after the combo, so DB001377 is never left as an empty string whatever
            ' the combo held. Together with the branch above, "0" is the only form stored for no
            ' selection.
            If DB001377 = "" Then DB001377 = "0"
            DB001378 = txtDB001378.Text

            ' DB001379 to DB001385 are amounts, followed by the numeric combo DB001390.
            DB001379 = CDecVS(txtDB001379.Text)
            DB001380 = CDecVS(txtDB001380.Text)
            DB001381 = CDecVS(txtDB001381.Text)
            DB001382 = CDecVS(txtDB001382.Text)
            DB001383 = CDecVS(txtDB001383.Text)
            DB001384 = CDecVS(txtDB001384.Text)
            DB001385 = CDecVS(txtDB001385.Text)
            If cmbDB001390.EditValue = Nothing Then
                DB001390 = 0
            Else
                DB001390 = CInt(cmbDB001390.EditValue)
            End If

            ' DB001391 to DB001394 are amounts. DB001395 is written a little further down, after
            ' DB001400.
            DB001391 = CDecVS(txtDB001391.Text)

            DB001392 = CDecVS(txtDB001392.Text)
            DB001393 = CDecVS(txtDB001393.Text)
            DB001394 = CDecVS(txtDB001394.Text)

            If cmbDB001397.EditValue = Nothing Then
                DB001397 = 0
            Else
                DB001397 = CInt(cmbDB001397.EditValue)
            End If


            ' DB001395 is assigned after DB001398 to DB001400. Each target is a separate variable,
            ' so this order has no effect on the stored values.
            DB001398 = CDecVS(txtDB001398.Text)
            DB001399 = CDecVS(txtDB001399.Text)
            DB001400 = CDecVS(txtDB001400.Text)
            DB001395 = CDecVS(txtDB001395.Text)

            ' DB001403 is copied as text. DB001401, DB001402 and DB001404 to DB001410 are not
            ' written in this routine.
            DB001403 = txtDB001403.Text

            If cmbDB001411.EditValue = Nothing Then
                DB001411 = 0
            Else
                DB001411 = CInt(cmbDB001411.EditValue)
            End If

            DB001412 = CDecVS(txtDB001412.Text)
            DB001413 = CDecVS(txtDB001413.Text)

            ' DB001415 is taken as raw text so the mask test below can compare the full string.
            DB001415 = txtDB001415.Text
            ' Same mask rule as the other dates. Any date box added to this section needs its own
            ' check, because nothing else here strips the mask.
            If DB001415 = "__/__/____" Then DB001415 = ""
            ' DB001416 to DB001423 are eight consecutive amounts.
            DB001416 = CDecVS(txtDB001416.Text)
            DB001417 = CDecVS(txtDB001417.Text)
            DB001418 = CDecVS(txtDB001418.Text)
            DB001419 = CDecVS(txtDB001419.Text)
            DB001420 = CDecVS(txtDB001420.Text)
            DB001421 = CDecVS(txtDB001421.Text)
            DB001422 = CDecVS(txtDB001422.Text)
            DB001423 = CDecVS(txtDB001423.Text)

            ' DB001424 to DB001427 are copied as text, with no mask check.
            DB001424 = txtDB001424.Text
            DB001425 = txtDB001425.Text
            DB001426 = txtDB001426.Text
            DB001427 = txtDB001427.Text

            ' Amount, combo, amount, combo, amount, combo: DB001431 to DB001436 alternate. Each
            ' combo uses CInt with a 0 fallback.
            DB001431 = CDecVS(txtDB001431.Text)
            If cmbDB001432.EditValue = Nothing Then
                DB001432 = 0
            Else
                DB001432 = CInt(cmbDB001432.EditValue)
            End If
            DB001433 = CDecVS(txtDB001433.Text)

            If cmbDB001434.EditValue = Nothing Then
                DB001434 = 0
            Else
                DB001434 = CInt(cmbDB001434.EditValue)
            End If
            DB001435 = CDecVS(txtDB001435.Text)

            If cmbDB001436.EditValue = Nothing Then
                DB001436 = 0
            Else
                DB001436 = CInt(cmbDB001436.EditValue)
            End If

            ' DB001437 to DB001442 are amounts. DB001443 is text and DB001444 a checkbox state.
            DB001437 = CDecVS(txtDB001437.Text)
            DB001438 = CDecVS(txtDB001438.Text)
            DB001439 = CDecVS(txtDB001439.Text)
            DB001440 = CDecVS(txtDB001440.Text)
            DB001441 = CDecVS(txtDB001441.Text)
            DB001442 = CDecVS(txtDB001442.Text)
            DB001443 = txtDB001443.Text
            DB001444 = chkDB001444.Checked
            ' DB001449, DB001451 to DB001459 and DB001461 are amounts through CDecVS.
            DB001449 = CDecVS(txtDB001449.Text)
            DB001451 = CDecVS(txtDB001451.Text)
            DB001452 = CDecVS(txtDB001452.Text)
            DB001453 = CDecVS(txtDB001453.Text)
            DB001454 = CDecVS(txtDB001454.Text)
            DB001455 = CDecVS(txtDB001455.Text)
            DB001456 = CDecVS(txtDB001456.Text)
            DB001457 = CDecVS(txtDB001457.Text)
            DB001458 = CDecVS(txtDB001458.Text)
            DB001459 = CDecVS(txtDB001459.Text)
            DB001461 = CDecVS(txtDB001461.Text)
            DB001462 = CDecVS(txtDB001458.Text)
            DB001463 = CDecVS(txtDB001463.Text)

            If cmbDB001462.EditValue = Nothing Then
                DB001462 = 0
            Else
                DB001462 = CInt(cmbDB001462.EditValue)
            End If

            If cmbDB001464.EditValue = Nothing Then
                DB001464 = 0
            Else
                DB001464 = CInt(cmbDB001464.EditValue)
            End If

            ' DB001465 is an amount, DB001466 text, DB001467 to DB001471 amounts and DB001472 a
            ' checkbox state.
            DB001465 = CDecVS(txtDB001465.Text)
            DB001466 = txtDB001466.Text
            DB001467 = CDecVS(txtDB001467.Text)
            DB001468 = CDecVS(txtDB001468.Text)
            DB001469 = CDecVS(txtDB001469.Text)
            DB001470 = CDecVS(txtDB001470.Text)
            DB001471 = CDecVS(txtDB001471.Text)
            DB001472 = chkDB001472.Checked

            If cmbDB001473.EditValue = Nothing Then
                DB001473 = ""
            Else
                DB001473 = cmbDB001473.EditValue
            End If

            ' DB001474 to DB001483 are ten consecutive amounts.
            DB001474 = CDecVS(txtDB001474.Text)
            DB001475 = CDecVS(txtDB001475.Text)
            DB001476 = CDecVS(txtDB001476.Text)
            DB001477 = CDecVS(txtDB001477.Text)
            DB001478 = CDecVS(txtDB001478.Text)
            DB001479 = CDecVS(txtDB001479.Text)
            DB001480 = CDecVS(txtDB001480.Text)
            DB001481 = CDecVS(txtDB001481.Text)
            DB001482 = CDecVS(txtDB001482.Text)
            DB001483 = CDecVS(txtDB001483.Text)

            ' DB001484 is a numeric combo with a 0 fallback. It is followed by the amount DB001485
            ' and the text combo DB001486.
            If cmbDB001484.EditValue = Nothing Then
                DB001484 = 0
            Else
                DB001484 = CInt(cmbDB001484.EditValue)
            End If

            DB001485 = CDecVS(txtDB001485.Text)

            If cmbDB001486.EditValue = Nothing Then
                DB001486 = ""
            Else
                DB001486 = cmbDB001486.EditValue
            End If

            ' The 489 field is split into two amounts, DB001A89 and DB001B89. DC001A13/B13 and
            ' several DF pairs below use the same A/B naming.
            DB001487 = CDecVS(txtDB001487.Text)
            DB001488 = CDecVS(txtDB001488.Text)
            DB001A89 = CDecVS(txtDB001A89.Text)
            DB001B89 = CDecVS(txtDB001B89.Text)
            DB001490 = CDecVS(txtDB001490.Text)
            DB001491 = CDecVS(txtDB001491.Text)
            DB001492 = CDecVS(txtDB001492.Text)
            ' Both dates are cleared of the empty mask one at a time, each right after it is read.
            DB001493 = txtDB001493.Text
            If DB001493 = "__/__/____" Then DB001493 = ""
            DB001494 = txtDB001494.Text
            If DB001494 = "__/__/____" Then DB001494 = ""

            ' DB001495 is plain text between the two dates and the next run of amounts.
            DB001495 = txtDB001495.Text

            ' DB001496 to DB001501 and DB001511 to DB001516 are amounts. DB001502 to DB001510 are
            ' not written.
            DB001496 = CDecVS(txtDB001496.Text)
            DB001497 = CDecVS(txtDB001497.Text)
            DB001498 = CDecVS(txtDB001498.Text)
            DB001499 = CDecVS(txtDB001499.Text)
            DB001500 = CDecVS(txtDB001500.Text)
            DB001501 = CDecVS(txtDB001501.Text)
            DB001511 = CDecVS(txtDB001511.Text)
            DB001512 = CDecVS(txtDB001512.Text)
            DB001513 = CDecVS(txtDB001513.Text)
            DB001514 = CDecVS(txtDB001514.Text)
            DB001515 = CDecVS(txtDB001515.Text)
            DB001516 = CDecVS(txtDB001516.Text)

            ' DB001519 is text; DB001517 and DB001518 are not written.
            DB001519 = txtDB001519.Text

            DB001520 = CDecVS(txtDB001520.Text)
            DB001521 = CDecVS(txtDB001521.Text)
            DB001522 = CDecVS(txtDB001522.Text)
            DB001523 = CDecVS(txtDB001523.Text)
            DB001524 = CDecVS(txtDB001524.Text)

            ' DB001525 and DB001526 are copied as text.
            DB001525 = txtDB001525.Text
            DB001526 = txtDB001526.Text

            ' DB001531 to DB001536 are amounts and DB001537 is text.
            DB001531 = CDecVS(txtDB001531.Text)
            DB001532 = CDecVS(txtDB001532.Text)
            DB001533 = CDecVS(txtDB001533.Text)
            DB001534 = CDecVS(txtDB001534.Text)
            DB001535 = CDecVS(txtDB001535.Text)
            DB001536 = CDecVS(txtDB001536.Text)
            DB001537 = txtDB001537.Text

            ' DB001538 is a numeric combo with a 0 fallback.
            If cmbDB001538.EditValue = Nothing Then
                DB001538 = 0
            Else
                DB001538 = CInt(cmbDB001538.EditValue)
            End If

            ' DB001539 to DB001552 are fourteen consecutive amounts.
            DB001539 = CDecVS(txtDB001539.Text)
            DB001540 = CDecVS(txtDB001540.Text)
            DB001541 = CDecVS(txtDB001541.Text)
            DB001542 = CDecVS(txtDB001542.Text)
            DB001543 = CDecVS(txtDB001543.Text)
            DB001544 = CDecVS(txtDB001544.Text)
            DB001545 = CDecVS(txtDB001545.Text)
            DB001546 = CDecVS(txtDB001546.Text)
            DB001547 = CDecVS(txtDB001547.Text)
            DB001548 = CDecVS(txtDB001548.Text)
            DB001549 = CDecVS(txtDB001549.Text)
            DB001550 = CDecVS(txtDB001550.Text)
            DB001551 = CDecVS(txtDB001551.Text)
            DB001552 = CDecVS(txtDB001552.Text)

            ' DB001553 and DB001555 are numeric combos around the amount DB001554.
            If cmbDB001553.EditValue = Nothing Then
                DB001553 = 0
            Else
                DB001553 = CInt(cmbDB001553.EditValue)
            End If

            DB001554 = CDecVS(txtDB001554.Text)

            If cmbDB001555.EditValue = Nothing Then
                DB001555 = 0
            Else
                DB001555 = CInt(cmbDB001555.EditValue)
            End If

            DB001556 = CDecVS(txtDB001556.Text)
            DB001557 = CDecVS(txtDB001557.Text)
            DB001558 = CDecVS(txtDB001558.Text)
            DB001559 = CDecVS(txtDB001559.Text)
            DB001560 = CDecVS(txtDB001560.Text)
            DB001561 = CDecVS(txtDB001561.Text)
            ' DB001562 and DB001563 are dates, each cleared of the empty mask right after it is
            ' read.
            DB001562 = txtDB001562.Text

            If DB001562 = "__/__/____" Then DB001562 = ""
            DB001563 = txtDB001563.Text
            If DB001563 = "__/__/____" Then DB001563 = ""

            DB001564 = chkDB001564.Checked

            ' DB001565 to DB001570 are amounts.
            DB001565 = CDecVS(txtDB001565.Text)
            DB001566 = CDecVS(txtDB001566.Text)
            DB001567 = CDecVS(txtDB001567.Text)
            DB001568 = CDecVS(txtDB001568.Text)
            DB001569 = CDecVS(txtDB001569.Text)
            DB001570 = CDecVS(txtDB001570.Text)

            If cmbDB001571.EditValue = Nothing Then
                DB001571 = 0
            Else
                DB001571 = CInt(cmbDB001571.EditValue)
            End If

            ' DB001572 to DB001582 are eleven consecutive amounts after the numeric combo
            ' DB001571.
            DB001572 = CDecVS(txtDB001572.Text)
            DB001573 = CDecVS(txtDB001573.Text)
            DB001574 = CDecVS(txtDB001574.Text)
            DB001575 = CDecVS(txtDB001575.Text)
            DB001576 = CDecVS(txtDB001576.Text)
            DB001577 = CDecVS(txtDB001577.Text)
            DB001578 = CDecVS(txtDB001578.Text)
            DB001579 = CDecVS(txtDB001579.Text)
            DB001580 = CDecVS(txtDB001580.Text)
            DB001581 = CDecVS(txtDB001581.Text)
            DB001582 = CDecVS(txtDB001582.Text)

            ' DB001591 is a numeric combo with a 0 fallback.
            If cmbDB001591.EditValue = Nothing Then
                DB001591 = 0
            Else
                DB001591 = CInt(cmbDB001591.EditValue)
            End If

            ' DB001592 to DB001602 and DB001611 to DB001612 are amounts. DB001613 is text.
            DB001592 = CDecVS(txtDB001592.Text)
            DB001593 = CDecVS(txtDB001593.Text)
            DB001594 = CDecVS(txtDB001594.Text)
            DB001595 = CDecVS(txtDB001595.Text)
            DB001596 = CDecVS(txtDB001596.Text)
            DB001597 = CDecVS(txtDB001597.Text)
            DB001598 = CDecVS(txtDB001598.Text)
            DB001599 = CDecVS(txtDB001599.Text)
            DB001600 = CDecVS(txtDB001600.Text)
            DB001601 = CDecVS(txtDB001601.Text)
            DB001602 = CDecVS(txtDB001602.Text)
            DB001611 = CDecVS(txtDB001611.Text)
            DB001612 = CDecVS(txtDB001612.Text)
            DB001613 = txtDB001613.Text

            ' DB001614 is a numeric combo. DB001615 to DB001620 and DB001631 to DB001632 follow as
            ' amounts.
            If cmbDB001614.EditValue = Nothing Then
                DB001614 = 0
            Else
                DB001614 = CInt(cmbDB001614.EditValue)
            End If

            DB001615 = CDecVS(txtDB001615.Text)
            DB001616 = CDecVS(txtDB001616.Text)
            DB001617 = CDecVS(txtDB001617.Text)
            DB001618 = CDecVS(txtDB001618.Text)
            DB001619 = CDecVS(txtDB001619.Text)
            DB001620 = CDecVS(txtDB001620.Text)
            DB001631 = CDecVS(txtDB001631.Text)
            DB001632 = CDecVS(txtDB001632.Text)

            ' DB001651 to DB001663 are amounts except DB001658, which is text. DB001671 to
            ' DB001676 follow as amounts.
            DB001651 = CDecVS(txtDB001651.Text)
            DB001652 = CDecVS(txtDB001652.Text)
            DB001653 = CDecVS(txtDB001653.Text)
            DB001654 = CDecVS(txtDB001654.Text)
            DB001655 = CDecVS(txtDB001655.Text)
            DB001656 = CDecVS(txtDB001656.Text)
            DB001657 = CDecVS(txtDB001657.Text)
            DB001658 = txtDB001658.Text
            DB001659 = CDecVS(txtDB001659.Text)
            DB001660 = CDecVS(txtDB001660.Text)
            DB001661 = CDecVS(txtDB001661.Text)
            DB001662 = CDecVS(txtDB001662.Text)
            DB001663 = CDecVS(txtDB001663.Text)
            DB001671 = CDecVS(txtDB001671.Text)
            DB001672 = CDecVS(txtDB001672.Text)
            DB001673 = CDecVS(txtDB001673.Text)
            DB001674 = CDecVS(txtDB001674.Text)
            DB001675 = CDecVS(txtDB001675.Text)
            DB001676 = CDecVS(txtDB001676.Text)
            ' DB001681 is text. DB001682 and DB001683 are checkbox states.
            DB001681 = txtDB001681.Text
            DB001682 = chkDB001682.Checked
            DB001683 = chkDB001683.Checked

            ' The DB601 row has only three fields. Rows DB602 to DB609 below share one layout: a
            ' text combo that stores "" when unselected, a text box, an up-down value, an amount,
            ' a one-letter flag, a checkbox and a second up-down value.
            DB601001 = chkDB601001.Checked
            ' DB601005 is text and DB601006 is taken from the up-down's Value.
            DB601005 = txtDB601005.Text
            DB601006 = udDB601006.Value

            ' Row 602 starts with its text combo. An empty selection is stored as "" rather than
            ' 0.
            If cmbDB602001.EditValue = Nothing Then
                DB602001 = ""
            Else
                DB602001 = cmbDB602001.EditValue
            End If

            DB602005 = txtDB602005.Text
            DB602006 = udDB602006.Value
            ' The 07 field of each row is split in two: A07 is an amount through CDecVS, and B07
            ' is the one-letter flag set just below.
            DB602A07 = CDecVS(txtDB602A07.Text)

            ' The checkbox is stored as the letter "C" when ticked and as an empty string
            ' otherwise, not as a Boolean. Rows 603 to 609 do the same.
            If chkDB602B07.Checked Then
                DB602B07 = "C"
            Else
                DB602B07 = ""
            End If

            ' The 08 checkbox is stored as its Boolean state, unlike B07, which becomes a letter.
            DB602008 = chkDB602008.Checked
            ' The second up-down fills the 010 field. No 009 field is written for any row.
            DB602010 = udDB602010.Value

            ' Row 603: the same seven assignments as row 602, with 603 in every name.
            If cmbDB603001.EditValue = Nothing Then
                DB603001 = ""
            Else
                DB603001 = cmbDB603001.EditValue
            End If
            DB603005 = txtDB603005.Text
            DB603006 = udDB603006.Value
            DB603A07 = CDecVS(txtDB603A07.Text)

            If chkDB603B07.Checked Then
                DB603B07 = "C"
            Else
                DB603B07 = ""
            End If
            DB603008 = chkDB603008.Checked
            DB603010 = udDB603010.Value

            ' Row 604, same seven assignments.
            If cmbDB604001.EditValue = Nothing Then
                DB604001 = ""
            Else
                DB604001 = cmbDB604001.EditValue
            End If

            DB604005 = txtDB604005.Text
            DB604006 = udDB604006.Value
            DB604A07 = CDecVS(txtDB604A07.Text)

            If chkDB604B07.Checked Then
                DB604B07 = "C"
            Else
                DB604B07 = ""
            End If

            DB604008 = chkDB604008.Checked
            DB604010 = udDB604010.Value

            ' Row 605, same seven assignments.
            If cmbDB605001.EditValue = Nothing Then
                DB605001 = ""
            Else
                DB605001 = cmbDB605001.EditValue
            End If

            DB605005 = txtDB605005.Text
            DB605006 = udDB605006.Value
            DB605A07 = CDecVS(txtDB605A07.Text)

            If chkDB605B07.Checked Then
                DB605B07 = "C"
            Else
                DB605B07 = ""
            End If

            DB605008 = chkDB605008.Checked
            DB605010 = udDB605010.Value

            ' Row 606, same seven assignments.
            If cmbDB606001.EditValue = Nothing Then
                DB606001 = ""
            Else
                DB606001 = cmbDB606001.EditValue
            End If

            DB606005 = txtDB606005.Text
            DB606006 = udDB606006.Value
            DB606A07 = CDecVS(txtDB606A07.Text)

            If chkDB606B07.Checked Then
                DB606B07 = "C"
            Else
                DB606B07 = ""
            End If

            DB606008 = chkDB606008.Checked
            DB606010 = udDB606010.Value

            ' Row 607, same seven assignments.
            If cmbDB607001.EditValue = Nothing Then
                DB607001 = ""
            Else
                DB607001 = cmbDB607001.EditValue
            End If

            DB607005 = txtDB607005.Text
            DB607006 = udDB607006.Value
            DB607A07 = CDecVS(txtDB607A07.Text)

            If chkDB607B07.Checked Then
                DB607B07 = "C"
            Else
                DB607B07 = ""
            End If

            DB607008 = chkDB607008.Checked
            DB607010 = udDB607010.Value

            ' Row 608, same seven assignments.
            If cmbDB608001.EditValue = Nothing Then
                DB608001 = ""
            Else
                DB608001 = cmbDB608001.EditValue
            End If

            DB608005 = txtDB608005.Text
            DB608006 = udDB608006.Value
            DB608A07 = CDecVS(txtDB608A07.Text)

            If chkDB608B07.Checked Then
                DB608B07 = "C"
            Else
                DB608B07 = ""
            End If

            DB608008 = chkDB608008.Checked
            DB608010 = udDB608010.Value

            ' Row 609, the last of these rows, same seven assignments.
            If cmbDB609001.EditValue = Nothing Then
                DB609001 = ""
            Else
                DB609001 = cmbDB609001.EditValue
            End If

            DB609005 = txtDB609005.Text
            DB609006 = udDB609006.Value
            DB609A07 = CDecVS(txtDB609A07.Text)

            If chkDB609B07.Checked Then
                DB609B07 = "C"
            Else
                DB609B07 = ""
            End If

            DB609008 = chkDB609008.Checked
            DB609010 = udDB609010.Value


            ' In this block the combos read with CInt again fall back to 0, and date boxes further
            ' down are cleared of the empty mask in the same way as above.
            DB001701 = txtDB001701.Text
            ' DB001702 and DB001703 are numeric combos read with CInt. Nothing selected gives 0.
            If cmbDB001702.EditValue = Nothing Then
                DB001702 = 0
            Else
                DB001702 = CInt(cmbDB001702.EditValue)
            End If

            If cmbDB001703.EditValue = Nothing Then
                DB001703 = 0
            Else
                DB001703 = CInt(cmbDB001703.EditValue)
            End If
            ' DB001704 is an amount, DB001705 text, DB001706 a checkbox state, and DB001707 and
            ' DB001708 text.
            DB001704 = CDecVS(txtDB001704.Text)
            DB001705 = txtDB001705.Text
            DB001706 = chkDB001706.Checked
            DB001707 = txtDB001707.Text
            DB001708 = txtDB001708.Text

            ' DB001709 to DB001713 repeat the shape of DB001702 to DB001706: two numeric combos,
            ' an amount, a text field and a checkbox.
            If cmbDB001709.EditValue = Nothing Then
                DB001709 = 0
            Else
                DB001709 = CInt(cmbDB001709.EditValue)
            End If

            If cmbDB001710.EditValue = Nothing Then
                DB001710 = 0
            Else
                DB001710 = CInt(cmbDB001710.EditValue)
            End If

            DB001711 = CDecVS(txtDB001711.Text)
            DB001712 = txtDB001712.Text
            DB001713 = chkDB001713.Checked

            ' DB001718 is a numeric combo. DB001719 to DB001721 are amounts, and DB001722 and
            ' DB001723 are dates.
            If cmbDB001718.EditValue = Nothing Then
                DB001718 = 0
            Else
                DB001718 = CInt(cmbDB001718.EditValue)
            End If

            DB001719 = CDecVS(txtDB001719.Text)
            DB001720 = CDecVS(txtDB001720.Text)
            DB001721 = CDecVS(txtDB001721.Text)
            DB001722 = txtDB001722.Text
            If DB001722 = "__/__/____" Then DB001722 = ""
            DB001723 = txtDB001723.Text
            If DB001723 = "__/__/____" Then DB001723 = ""

            If cmbDB001724.EditValue = Nothing Then
                DB001724 = 0
            Else
                DB001724 = CInt(cmbDB001724.EditValue)
            End If

            DB001725 = CDecVS(txtDB001725.Text)
            ' DB001726 goes through CIntVS, the only field in this stretch that does so. The
            ' amounts on each side use CDecVS.
            DB001726 = CIntVS(txtDB001726.Text)
            DB001727 = CDecVS(txtDB001727.Text)
            DB001728 = CDecVS(txtDB001728.Text)

            If cmbDB001731.EditValue = Nothing Then
                DB001731 = 0
            Else
                DB001731 = CInt(cmbDB001731.EditValue)
            End If

            DB001732 = CDecVS(txtDB001732.Text)
            DB001733 = CDecVS(txtDB001733.Text)
            DB001734 = CDecVS(txtDB001734.Text)
            DB001735 = txtDB001735.Text
            If DB001735 = "__/__/____" Then DB001735 = ""
            DB001736 = txtDB001736.Text
            If DB001736 = "__/__/____" Then DB001736 = ""

            If cmbDB001737.EditValue = Nothing Then
                DB001737 = 0
            Else
                DB001737 = CInt(cmbDB001737.EditValue)
            End If

            DB001738 = CDecVS(txtDB001738.Text)
            DB001739 = CDecVS(txtDB001739.Text)
            DB001740 = CDecVS(txtDB001740.Text)
            DB001741 = txtDB001741.Text


            ' Three combo-and-amount pairs, 751/752, 753/754 and 755/756, each combo with a 0
            ' fallback, in the same pattern as DB001341 to DB001352.
            If cmbDB001751.EditValue = Nothing Then
                DB001751 = 0
            Else
                DB001751 = CInt(cmbDB001751.EditValue)
            End If

            DB001752 = CDecVS(txtDB001752.Text)

            If cmbDB001753.EditValue = Nothing Then
                DB001753 = 0
            Else
                DB001753 = CInt(cmbDB001753.EditValue)
            End If

            DB001754 = CDecVS(txtDB001754.Text)

            If cmbDB001755.EditValue = Nothing Then
                DB001755 = 0
            Else
                DB001755 = CInt(cmbDB001755.EditValue)
            End If

            DB001756 = CDecVS(txtDB001756.Text)
            ' DB001761 to DB001767, DB001771 to DB001776 and DB001781 to DB001787 are amounts.
            DB001761 = CDecVS(txtDB001761.Text)
            DB001762 = CDecVS(txtDB001762.Text)
            DB001763 = CDecVS(txtDB001763.Text)
            DB001764 = CDecVS(txtDB001764.Text)
            DB001765 = CDecVS(txtDB001765.Text)
            DB001766 = CDecVS(txtDB001766.Text)
            DB001767 = CDecVS(txtDB001767.Text)
            DB001771 = CDecVS(txtDB001771.Text)
            DB001772 = CDecVS(txtDB001772.Text)
            DB001773 = CDecVS(txtDB001773.Text)
            DB001774 = CDecVS(txtDB001774.Text)
            DB001775 = CDecVS(txtDB001775.Text)
            DB001776 = CDecVS(txtDB001776.Text)
            DB001781 = CDecVS(txtDB001781.Text)
            DB001782 = CDecVS(txtDB001782.Text)
            DB001783 = CDecVS(txtDB001783.Text)
            DB001784 = CDecVS(txtDB001784.Text)
            DB001785 = CDecVS(txtDB001785.Text)
            DB001786 = CDecVS(txtDB001786.Text)
            DB001787 = CDecVS(txtDB001787.Text)
            ' DB001788 and DB001789 are dates and DB001790 a checkbox state.
            DB001788 = txtDB001788.Text
            If DB001788 = "__/__/____" Then DB001788 = ""
            DB001789 = txtDB001789.Text
            If DB001789 = "__/__/____" Then DB001789 = ""
            DB001790 = chkDB001790.Checked
            ' After DB001791 and DB001792, the fields run in groups of five: two through CIntVS,
            ' then three text fields (793 to 797, 798 to 802). The last group stops at DB001805
            ' after one text field.
            DB001791 = txtDB001791.Text
            DB001792 = txtDB001792.Text
            ' These fields go through CIntVS rather than CDecVS, unlike the amounts around them.
            DB001793 = CIntVS(txtDB001793.Text)
            DB001794 = CIntVS(txtDB001794.Text)
            DB001795 = txtDB001795.Text
            DB001796 = txtDB001796.Text
            DB001797 = txtDB001797.Text
            DB001798 = CIntVS(txtDB001798.Text)
            DB001799 = CIntVS(txtDB001799.Text)
            DB001800 = txtDB001800.Text
            DB001801 = txtDB001801.Text
            DB001802 = txtDB001802.Text
            DB001803 = CIntVS(txtDB001803.Text)
            DB001804 = CIntVS(txtDB001804.Text)
            DB001805 = txtDB001805.Text

            ' The DC fields are saved under the G checkbox, not under a checkbox of their own.
            DC001001 = txtDC001001.Text
            ' DC001002, DC001003 and DC001007 are checkbox states and DC001004 to DC001006
            ' amounts. DC001001 is text.
            DC001002 = chkDC001002.Checked
            DC001003 = chkDC001003.Checked
            DC001004 = CDecVS(txtDC001004.Text)
            DC001005 = CDecVS(txtDC001005.Text)
            DC001006 = CDecVS(txtDC001006.Text)
            DC001007 = chkDC001007.Checked

            ' Scratch buffer of month flags, reused for every twelve-box mask in this section:
            ' DC001008, DC001038, DC001040, DC001044, DC001050, DC001062 and DC001072. VB sizes it
            ' 0 to 12, and slot 0 is never read. Each block below writes all twelve slots before
            ' its string is built, so no flag carries over from the previous mask. A block that
            ' stopped writing one of the slots would silently inherit that slot from the mask
            ' built before it.
            Dim bDC001008(12) As String

            ' Box n writes slot n of the buffer, so the position in the final string follows the
            ' number in the control name, not the order of these blocks.
            If chkDC001008_1.Checked Then
                ' A ticked box gives "1" and an unticked one "0", so each slot holds exactly one
                ' character before it is appended.
                bDC001008(1) = "1"
            Else
                bDC001008(1) = "0"
            End If
            If chkDC001008_2.Checked Then
                bDC001008(2) = "1"
            Else
                bDC001008(2) = "0"
            End If

            If chkDC001008_3.Checked Then
                bDC001008(3) = "1"
            Else
                bDC001008(3) = "0"
            End If

            If chkDC001008_4.Checked Then
                bDC001008(4) = "1"
            Else
                bDC001008(4) = "0"
            End If

            If chkDC001008_5.Checked Then
                bDC001008(5) = "1"
            Else
                bDC001008(5) = "0"
            End If

            If chkDC001008_6.Checked Then
                bDC001008(6) = "1"
            Else
                bDC001008(6) = "0"
            End If

            If chkDC001008_7.Checked Then
                bDC001008(7) = "1"
            Else
                bDC001008(7) = "0"
            End If

            If chkDC001008_8.Checked Then
                bDC001008(8) = "1"
            Else
                bDC001008(8) = "0"
            End If


            If chkDC001008_9.Checked Then
                bDC001008(9) = "1"
            Else
                bDC001008(9) = "0"
            End If

            If chkDC001008_10.Checked Then
                bDC001008(10) = "1"
            Else
                bDC001008(10) = "0"
            End If

            If chkDC001008_11.Checked Then
                bDC001008(11) = "1"
            Else
                bDC001008(11) = "0"
            End If

            If chkDC001008_12.Checked Then
                bDC001008(12) = "1"
            Else
                bDC001008(12) = "0"
            End If

            ' The four leading spaces are part of the stored value. The result is always 16
            ' characters: four spaces, then one "1" or "0" per box in the order 1 to 12. With only
            ' boxes 1, 2 and 12 ticked the value is "    110000000001".
            DC001008 = "    "
            ' Slots are appended in ascending order, so box 1 lands at position 5 of the string
            ' and box 12 at position 16.
            For sCont As Integer = 1 To 12
                ' Each pass appends one character. After the twelfth pass the four-space prefix is
                ' followed by exactly twelve flags.
                DC001008 = DC001008 & bDC001008(sCont)
            Next


            ' DC001009 to DC001011 are copied as text, with no mask check.
            DC001009 = txtDC001009.Text
            DC001010 = txtDC001010.Text
            DC001011 = txtDC001011.Text
            DC001012 = CDecVS(txtDC001012.Text)
            ' DC001A13 and DC001B13 are the two amount halves of the 13 field. DC001017, a few
            ' fields on, is the only text field in this run.
            DC001A13 = CDecVS(txtDC001A13.Text)
            DC001B13 = CDecVS(txtDC001B13.Text)
            DC001014 = CDecVS(txtDC001014.Text)
            DC001015 = CDecVS(txtDC001015.Text)
            DC001016 = CDecVS(txtDC001016.Text)
            DC001017 = txtDC001017.Text
            DC001018 = CDecVS(txtDC001018.Text)
            DC001019 = CDecVS(txtDC001019.Text)
            DC001020 = CDecVS(txtDC001020.Text)
            DC001021 = CDecVS(txtDC001021.Text)
            DC001022 = CDecVS(txtDC001022.Text)
            DC001023 = CDecVS(txtDC001023.Text)
            DC001024 = CDecVS(txtDC001024.Text)
            DC001025 = CDecVS(txtDC001025.Text)
            DC001026 = CDecVS(txtDC001026.Text)
            DC001027 = CDecVS(txtDC001027.Text)
            DC001028 = CDecVS(txtDC001028.Text)
            DC001029 = CDecVS(txtDC001029.Text)
            DC001030 = CDecVS(txtDC001030.Text)
            DC001031 = CDecVS(txtDC001031.Text)
            DC001032 = CDecVS(txtDC001032.Text)
            DC001033 = CDecVS(txtDC001033.Text)
            DC001034 = CDecVS(txtDC001034.Text)
            DC001035 = CDecVS(txtDC001035.Text)
            DC001036 = CDecVS(txtDC001036.Text)
            ' Each checkbox field here comes right before a mask: DC001007 before DC001008,
            ' DC001037 before DC001038, DC001049 before DC001050, DC001061 before DC001062 and
            ' DC001071 before DC001072.
            DC001037 = chkDC001037.Checked


            ' Overwriting the buffer does not alter DC001008. That string was already built, and
            ' VB strings are not changed by later writes to the array it came from.
            If chkDC001038_1.Checked Then
                bDC001008(1) = "1"
            Else
                bDC001008(1) = "0"
            End If

            If chkDC001038_2.Checked Then
                bDC001008(2) = "1"
            Else
                bDC001008(2) = "0"
            End If

            If chkDC001038_3.Checked Then
                bDC001008(3) = "1"
            Else
                bDC001008(3) = "0"
            End If

            If chkDC001038_4.Checked Then
                bDC001008(4) = "1"
            Else
                bDC001008(4) = "0"
            End If

            If chkDC001038_5.Checked Then
                bDC001008(5) = "1"
            Else
                bDC001008(5) = "0"
            End If

            If chkDC001038_6.Checked Then
                bDC001008(6) = "1"
            Else
                bDC001008(6) = "0"
            End If

            If chkDC001038_7.Checked Then
                bDC001008(7) = "1"
            Else
                bDC001008(7) = "0"
            End If

            If chkDC001038_8.Checked Then
                bDC001008(8) = "1"
            Else
                bDC001008(8) = "0"
            End If


            If chkDC001038_9.Checked Then
                bDC001008(9) = "1"
            Else
                bDC001008(9) = "0"
            End If

            If chkDC001038_10.Checked Then
                bDC001008(10) = "1"
            Else
                bDC001008(10) = "0"
            End If

            If chkDC001038_11.Checked Then
                bDC001008(11) = "1"
            Else
                bDC001008(11) = "0"
            End If

            If chkDC001038_12.Checked Then
                bDC001008(12) = "1"
            Else
                bDC001008(12) = "0"
            End If


            ' Same 16-character layout as DC001008, built from the chkDC001038 boxes just written
            ' into the shared buffer.
            DC001038 = "    "
            ' sCont is declared by the For statement itself, so each mask block can reuse the name
            ' without clashing with the earlier loop.
            For sCont As Integer = 1 To 12
                DC001038 = DC001038 & bDC001008(sCont)
            Next

            ' DC001039 is a text field between the DC001038 and DC001040 masks.
            DC001039 = txtDC001039.Text

            If chkDC001040_1.Checked Then
                bDC001008(1) = "1"
            Else
                bDC001008(1) = "0"
            End If

            If chkDC001040_2.Checked Then
                bDC001008(2) = "1"
            Else
                bDC001008(2) = "0"
            End If

            If chkDC001040_3.Checked Then
                bDC001008(3) = "1"
            Else
                bDC001008(3) = "0"
            End If

            If chkDC001040_4.Checked Then
                bDC001008(4) = "1"
            Else
                bDC001008(4) = "0"
            End If

            If chkDC001040_5.Checked Then
                bDC001008(5) = "1"
            Else
                bDC001008(5) = "0"
            End If

            If chkDC001040_6.Checked Then
                bDC001008(6) = "1"
            Else
                bDC001008(6) = "0"
            End If

            If chkDC001040_7.Checked Then
                bDC001008(7) = "1"
            Else
                bDC001008(7) = "0"
            End If

            If chkDC001040_8.Checked Then
                bDC001008(8) = "1"
            Else
                bDC001008(8) = "0"
            End If


            If chkDC001040_9.Checked Then
                bDC001008(9) = "1"
            Else
                bDC001008(9) = "0"
            End If

            If chkDC001040_10.Checked Then
                bDC001008(10) = "1"
            Else
                bDC001008(10) = "0"
            End If

            If chkDC001040_11.Checked Then
                bDC001008(11) = "1"
            Else
                bDC001008(11) = "0"
            End If

            If chkDC001040_12.Checked Then
                bDC001008(12) = "1"
            Else
                bDC001008(12) = "0"
            End If


            ' Same layout again, from the chkDC001040 boxes; all twelve slots were rewritten just
            ' above.
            DC001040 = "    "
            ' Worked case: with only boxes 6 and 7 ticked, the loop yields "    000001100000",
            ' still 16 characters.
            For sCont As Integer = 1 To 12
                DC001040 = DC001040 & bDC001008(sCont)
            Next

            ' DC001041 and DC001043 are text and DC001042 an amount. Then the DC001044 mask is
            ' built.
            DC001041 = txtDC001041.Text
            DC001042 = CDecVS(txtDC001042.Text)
            DC001043 = txtDC001043.Text


            If chkDC001044_1.Checked Then
                bDC001008(1) = "1"
            Else
                bDC001008(1) = "0"
            End If

            If chkDC001044_2.Checked Then
                bDC001008(2) = "1"
            Else
                bDC001008(2) = "0"
            End If

            If chkDC001044_3.Checked Then
                bDC001008(3) = "1"
            Else
                bDC001008(3) = "0"
            End If

            If chkDC001044_4.Checked Then
                bDC001008(4) = "1"
            Else
                bDC001008(4) = "0"
            End If

            If chkDC001044_5.Checked Then
                bDC001008(5) = "1"
            Else
                bDC001008(5) = "0"
            End If

            If chkDC001044_6.Checked Then
                bDC001008(6) = "1"
            Else
                bDC001008(6) = "0"
            End If

            If chkDC001044_7.Checked Then
                bDC001008(7) = "1"
            Else
                bDC001008(7) = "0"
            End If

            If chkDC001044_8.Checked Then
                bDC001008(8) = "1"
            Else
                bDC001008(8) = "0"
            End If


            If chkDC001044_9.Checked Then
                bDC001008(9) = "1"
            Else
                bDC001008(9) = "0"
            End If

            If chkDC001044_10.Checked Then
                bDC001008(10) = "1"
            Else
                bDC001008(10) = "0"
            End If

            If chkDC001044_11.Checked Then
                bDC001008(11) = "1"
            Else
                bDC001008(11) = "0"
            End If

            If chkDC001044_12.Checked Then
                bDC001008(12) = "1"
            Else
                bDC001008(12) = "0"
            End If


            ' Same layout, from the chkDC001044 boxes.
            DC001044 = "    "
            For sCont As Integer = 1 To 12
                DC001044 = DC001044 & bDC001008(sCont)
            Next

            ' DC001045 to DC001048 are amounts, followed by the checkbox DC001049 before the next
            ' mask.
            DC001045 = CDecVS(txtDC001045.Text)
            DC001046 = CDecVS(txtDC001046.Text)
            DC001047 = CDecVS(txtDC001047.Text)
            DC001048 = CDecVS(txtDC001048.Text)
            DC001049 = chkDC001049.Checked

            If chkDC001050_1.Checked Then
                bDC001008(1) = "1"
            Else
                bDC001008(1) = "0"
            End If

            If chkDC001050_2.Checked Then
                bDC001008(2) = "1"
            Else
                bDC001008(2) = "0"
            End If

            If chkDC001050_3.Checked Then
                bDC001008(3) = "1"
            Else
                bDC001008(3) = "0"
            End If

            If chkDC001050_4.Checked Then
                bDC001008(4) = "1"
            Else
                bDC001008(4) = "0"
            End If

            If chkDC001050_5.Checked Then
                bDC001008(5) = "1"
            Else
                bDC001008(5) = "0"
            End If

            If chkDC001050_6.Checked Then
                bDC001008(6) = "1"
            Else
                bDC001008(6) = "0"
            End If

            If chkDC001050_7.Checked Then
                bDC001008(7) = "1"
            Else
                bDC001008(7) = "0"
            End If

            If chkDC001050_8.Checked Then
                bDC001008(8) = "1"
            Else
                bDC001008(8) = "0"
            End If


            If chkDC001050_9.Checked Then
                bDC001008(9) = "1"
            Else
                bDC001008(9) = "0"
            End If

            If chkDC001050_10.Checked Then
                bDC001008(10) = "1"
            Else
                bDC001008(10) = "0"
            End If

            If chkDC001050_11.Checked Then
                bDC001008(11) = "1"
            Else
                bDC001008(11) = "0"
            End If

            If chkDC001050_12.Checked Then
                bDC001008(12) = "1"
            Else
                bDC001008(12) = "0"
            End If


            ' Same layout, from the chkDC001050 boxes.
            DC001050 = "    "
            For sCont As Integer = 1 To 12
                ' Worked case: with all twelve boxes ticked, DC001050 is "    111111111111".
                DC001050 = DC001050 & bDC001008(sCont)
            Next

            ' DC001051 is a text combo, stored as "" when nothing is selected.
            If cmbDC001051.EditValue = Nothing Then
                DC001051 = ""
            Else
                DC001051 = cmbDC001051.EditValue
            End If

            ' DC001052 is text, DC001053 to DC001060 amounts, and DC001061 a checkbox before the
            ' DC001062 mask.
            DC001052 = txtDC001052.Text
            DC001053 = CDecVS(txtDC001053.Text)
            DC001054 = CDecVS(txtDC001054.Text)
            DC001055 = CDecVS(txtDC001055.Text)
            DC001056 = CDecVS(txtDC001056.Text)
            DC001057 = CDecVS(txtDC001057.Text)
            DC001058 = CDecVS(txtDC001058.Text)
            DC001059 = CDecVS(txtDC001059.Text)
            DC001060 = CDecVS(txtDC001060.Text)
            DC001061 = chkDC001061.Checked

            If chkDC001062_1.Checked Then
                bDC001008(1) = "1"
            Else
                bDC001008(1) = "0"
            End If

            If chkDC001062_2.Checked Then
                bDC001008(2) = "1"
            Else
                bDC001008(2) = "0"
            End If

            If chkDC001062_3.Checked Then
                bDC001008(3) = "1"
            Else
                bDC001008(3) = "0"
            End If

            If chkDC001062_4.Checked Then
                bDC001008(4) = "1"
            Else
                bDC001008(4) = "0"
            End If

            If chkDC001062_5.Checked Then
                bDC001008(5) = "1"
            Else
                bDC001008(5) = "0"
            End If

            If chkDC001062_6.Checked Then
                bDC001008(6) = "1"
            Else
                bDC001008(6) = "0"
            End If

            If chkDC001062_7.Checked Then
                bDC001008(7) = "1"
            Else
                bDC001008(7) = "0"
            End If

            If chkDC001062_8.Checked Then
                bDC001008(8) = "1"
            Else
                bDC001008(8) = "0"
            End If


            If chkDC001062_9.Checked Then
                bDC001008(9) = "1"
            Else
                bDC001008(9) = "0"
            End If

            If chkDC001062_10.Checked Then
                bDC001008(10) = "1"
            Else
                bDC001008(10) = "0"
            End If

            If chkDC001062_11.Checked Then
                bDC001008(11) = "1"
            Else
                bDC001008(11) = "0"
            End If

            If chkDC001062_12.Checked Then
                bDC001008(12) = "1"
            Else
                bDC001008(12) = "0"
            End If


            ' Same layout, from the chkDC001062 boxes.
            DC001062 = "    "
            For sCont As Integer = 1 To 12
                ' Worked case: with no box ticked, the value is "    000000000000". The string is
                ' never empty and always keeps its full length.
                DC001062 = DC001062 & bDC001008(sCont)
            Next

            ' DC001063 and DC001064 are text combos with an empty-string fallback.
            If cmbDC001063.EditValue = Nothing Then
                DC001063 = ""
            Else
                DC001063 = cmbDC001063.EditValue
            End If

            If cmbDC001064.EditValue = Nothing Then
                DC001064 = ""
            Else
                DC001064 = cmbDC001064.EditValue
            End If

            ' DC001065 to DC001070 are amounts, then the checkbox DC001071 before the last mask.
            DC001065 = CDecVS(txtDC001065.Text)
            DC001066 = CDecVS(txtDC001066.Text)
            DC001067 = CDecVS(txtDC001067.Text)
            DC001068 = CDecVS(txtDC001068.Text)
            DC001069 = CDecVS(txtDC001069.Text)
            DC001070 = CDecVS(txtDC001070.Text)

            DC001071 = chkDC001071.Checked

            If chkDC001072_1.Checked Then
                bDC001008(1) = "1"
            Else
                bDC001008(1) = "0"
            End If

            If chkDC001072_2.Checked Then
                bDC001008(2) = "1"
            Else
                bDC001008(2) = "0"
            End If

            If chkDC001072_3.Checked Then
                bDC001008(3) = "1"
            Else
                bDC001008(3) = "0"
            End If

            If chkDC001072_4.Checked Then
                bDC001008(4) = "1"
            Else
                bDC001008(4) = "0"
            End If

            If chkDC001072_5.Checked Then
                bDC001008(5) = "1"
            Else
                bDC001008(5) = "0"
            End If

            If chkDC001072_6.Checked Then
                bDC001008(6) = "1"
            Else
                bDC001008(6) = "0"
            End If

            If chkDC001072_7.Checked Then
                bDC001008(7) = "1"
            Else
                bDC001008(7) = "0"
            End If

            If chkDC001072_8.Checked Then
                bDC001008(8) = "1"
            Else
                bDC001008(8) = "0"
            End If


            If chkDC001072_9.Checked Then
                bDC001008(9) = "1"
            Else
                bDC001008(9) = "0"
            End If

            If chkDC001072_10.Checked Then
                bDC001008(10) = "1"
            Else
                bDC001008(10) = "0"
            End If

            If chkDC001072_11.Checked Then
                bDC001008(11) = "1"
            Else
                bDC001008(11) = "0"
            End If

            If chkDC001072_12.Checked Then
                bDC001008(12) = "1"
            Else
                bDC001008(12) = "0"
            End If


            ' Same layout, from the chkDC001072 boxes. This is the last use of the buffer in this
            ' routine.
            DC001072 = "    "
            For sCont As Integer = 1 To 12
                DC001072 = DC001072 & bDC001008(sCont)
            Next


            ' DC001073 is a checkbox state read after the last mask.
            DC001073 = chkDC001073.Checked

            ' DC001074 is a text combo with an empty-string fallback.
            If cmbDC001074.EditValue = Nothing Then
                DC001074 = ""
            Else
                DC001074 = cmbDC001074.EditValue
            End If

            ' DC001075 to DC001077 and DC001079 to DC001081 are text, and DC001078 an amount.
            DC001075 = txtDC001075.Text
            DC001076 = txtDC001076.Text
            DC001077 = txtDC001077.Text
            DC001078 = CDecVS(txtDC001078.Text)
            DC001079 = txtDC001079.Text
            DC001080 = txtDC001080.Text
            DC001081 = txtDC001081.Text

            ' DC001082 is a text combo. DC001083 to DC001086 and DC001088 are amounts, and
            ' DC001087 is a checkbox.
            If cmbDC001082.EditValue = Nothing Then
                DC001082 = ""
            Else
                DC001082 = cmbDC001082.EditValue
            End If

            DC001083 = CDecVS(txtDC001083.Text)
            DC001084 = CDecVS(txtDC001084.Text)
            DC001085 = CDecVS(txtDC001085.Text)
            DC001086 = CDecVS(txtDC001086.Text)
            DC001087 = chkDC001087.Checked
            DC001088 = CDecVS(txtDC001088.Text)

            ' DC001091 is a text combo and DC001092 an amount. DC001093 to DC001095 are text and
            ' DC001096 a checkbox state. DC001089 and DC001090 are not written here.
            If cmbDC001091.EditValue = Nothing Then
                DC001091 = ""
            Else
                DC001091 = cmbDC001091.EditValue
            End If

            DC001092 = CDecVS(txtDC001092.Text)
            DC001093 = txtDC001093.Text
            DC001094 = txtDC001094.Text
            DC001095 = txtDC001095.Text
            DC001096 = chkDC001096.Checked

            ' The DF fields are likewise saved only while chkQuadroG is ticked.
            DF001801 = CDecVS(txtDF001801.Text)
            ' DF001801 to DF001813 are thirteen consecutive amounts.
            DF001802 = CDecVS(txtDF001802.Text)
            DF001803 = CDecVS(txtDF001803.Text)
            DF001804 = CDecVS(txtDF001804.Text)
            DF001805 = CDecVS(txtDF001805.Text)
            DF001806 = CDecVS(txtDF001806.Text)
            DF001807 = CDecVS(txtDF001807.Text)
            DF001808 = CDecVS(txtDF001808.Text)
            DF001809 = CDecVS(txtDF001809.Text)
            DF001810 = CDecVS(txtDF001810.Text)
            DF001811 = CDecVS(txtDF001811.Text)
            DF001812 = CDecVS(txtDF001812.Text)
            DF001813 = CDecVS(txtDF001813.Text)
            DF001814 = txtDF001814.Text
            ' These two dates follow the same mask rule. The other DF text fields are copied
            ' without any cleanup.
            If DF001814 = "__/__/____" Then DF001814 = ""
            ' DF001815 is the second date of the pair, read only after DF001814 has been checked.
            DF001815 = txtDF001815.Text
            If DF001815 = "__/__/____" Then DF001815 = ""
            DF001816 = CDecVS(txtDF001816.Text)
            DF001817 = CDecVS(txtDF001817.Text)


            ' DF001818 is a checkbox state and DF001819 text. Three A/B amount pairs, numbered 20
            ' to 22, follow.
            DF001818 = chkDF001818.Checked
            DF001819 = txtDF001819.Text
            DF001A20 = CDecVS(txtDF001A20.Text)
            DF001B20 = CDecVS(txtDF001B20.Text)
            DF001A21 = CDecVS(txtDF001A21.Text)
            DF001B21 = CDecVS(txtDF001B21.Text)
            DF001A22 = CDecVS(txtDF001A22.Text)
            DF001B22 = CDecVS(txtDF001B22.Text)
            DF001823 = CDecVS(txtDF001823.Text)
            DF001824 = CDecVS(txtDF001824.Text)
            DF001825 = txtDF001825.Text
            DF001826 = CDecVS(txtDF001826.Text)
            DF001827 = CDecVS(txtDF001827.Text)
            DF001828 = CDecVS(txtDF001828.Text)
            DF001829 = txtDF001829.Text
            DF001830 = CDecVS(txtDF001830.Text)
            DF001831 = txtDF001831.Text
            DF001832 = CDecVS(txtDF001832.Text)
            DF001833 = txtDF001833.Text
            DF001834 = txtDF001834.Text
            ' A second run opens with three A/B amount pairs, 35 to 37, like the run after
            ' DF001819.
            DF001A35 = CDecVS(txtDF001A35.Text)
            DF001B35 = CDecVS(txtDF001B35.Text)
            DF001A36 = CDecVS(txtDF001A36.Text)
            DF001B36 = CDecVS(txtDF001B36.Text)
            DF001A37 = CDecVS(txtDF001A37.Text)
            DF001B37 = CDecVS(txtDF001B37.Text)
            DF001838 = CDecVS(txtDF001838.Text)
            DF001839 = CDecVS(txtDF001839.Text)
            DF001840 = CDecVS(txtDF001840.Text)
            DF001841 = txtDF001841.Text
            DF001842 = CDecVS(txtDF001842.Text)
            DF001843 = CDecVS(txtDF001843.Text)
            DF001844 = CDecVS(txtDF001844.Text)
            DF001845 = txtDF001845.Text
            DF001846 = CDecVS(txtDF001846.Text)
            DF001847 = CDecVS(txtDF001847.Text)
            DF001848 = CDecVS(txtDF001848.Text)
            DF001849 = CDecVS(txtDF001849.Text)
            DF001850 = txtDF001850.Text
            DF001851 = CDecVS(txtDF001851.Text)
            DF001852 = txtDF001852.Text
            DF001853 = txtDF001853.Text
            DF001854 = chkDF001854.Checked
            DF001855 = chkDF001855.Checked
            DF001856 = txtDF001856.Text
            ' A third run opens with A/B pairs 57 to 59. Each of the three runs starts this way.
            DF001A57 = CDecVS(txtDF001A57.Text)
            DF001B57 = CDecVS(txtDF001B57.Text)
            DF001A58 = CDecVS(txtDF001A58.Text)
            DF001B58 = CDecVS(txtDF001B58.Text)
            DF001A59 = CDecVS(txtDF001A59.Text)
            DF001B59 = CDecVS(txtDF001B59.Text)
            DF001860 = CDecVS(txtDF001860.Text)
            DF001861 = CDecVS(txtDF001861.Text)
            DF001862 = CDecVS(txtDF001862.Text)
            DF001863 = txtDF001863.Text
            DF001864 = CDecVS(txtDF001864.Text)
            DF001865 = CDecVS(txtDF001865.Text)
            DF001866 = CDecVS(txtDF001866.Text)
            DF001867 = txtDF001867.Text
            DF001868 = CDecVS(txtDF001868.Text)
            DF001869 = CDecVS(txtDF001869.Text)
            DF001870 = txtDF001870.Text
            DF001871 = CDecVS(txtDF001871.Text)
            DF001872 = txtDF001872.Text
            DF001873 = txtDF001873.Text
            DF001874 = CDecVS(txtDF001874.Text)
            DF001A75 = CDecVS(txtDF001A75.Text)
            DF001B75 = CDecVS(txtDF001B75.Text)
            DF001876 = CDecVS(txtDF001876.Text)
            DF001877 = txtDF001877.Text
            DF001878 = CDecVS(txtDF001878.Text)
            DF001879 = txtDF001879.Text
            DF001880 = txtDF001880.Text
            DF001881 = CDecVS(txtDF001881.Text)
            DF001882 = CDecVS(txtDF001882.Text)
            DF001A83 = CDecVS(txtDF001A83.Text)
            DF001B83 = CDecVS(txtDF001B83.Text)
            DF001884 = CDecVS(txtDF001884.Text)
            DF001885 = txtDF001885.Text
            DF001886 = CDecVS(txtDF001886.Text)
            DF001887 = txtDF001887.Text
            DF001888 = CDecVS(txtDF001888.Text)
            DF001889 = chkDF001889.Checked
            DF001890 = CDecVS(txtDF001890.Text)
            DF001891 = CDecVS(txtDF001891.Text)
            DF001892 = CDecVS(txtDF001892.Text)
            DF001893 = CDecVS(txtDF001893.Text)
            DF001894 = CDecVS(txtDF001894.Text)
            DF001895 = chkDF001895.Checked
            ' In the 96 and 97 pairs the A half is an amount and the B half is text, unlike the
            ' earlier DF pairs, where both halves are amounts.
            DF001A96 = CDecVS(txtDF001A96.Text)
            DF001B96 = txtDF001B96.Text
            DF001A97 = CDecVS(txtDF001A97.Text)
            DF001B97 = txtDF001B97.Text
            DF001898 = CDecVS(txtDF001898.Text)
            DF001899 = CDecVS(txtDF001899.Text)
            DF001900 = CDecVS(txtDF001900.Text)
            DF001901 = CDecVS(txtDF001901.Text)
            DF001902 = CDecVS(txtDF001902.Text)
            DF001903 = CDecVS(txtDF001903.Text)
            DF001904 = CDecVS(txtDF001904.Text)
            DF001905 = CDecVS(txtDF001905.Text)
            DF001906 = CDecVS(txtDF001906.Text)
            DF001907 = CDecVS(txtDF001907.Text)
            ' DF001898 to DF001911 are amounts. DF001912, DF001915 and DF001916 are text. DF001918
            ' and DF001919 are not written.
            DF001908 = CDecVS(txtDF001908.Text)
            DF001909 = CDecVS(txtDF001909.Text)
            DF001910 = CDecVS(txtDF001910.Text)
            DF001911 = CDecVS(txtDF001911.Text)
            DF001912 = txtDF001912.Text
            DF001913 = CDecVS(txtDF001913.Text)
            DF001914 = CDecVS(txtDF001914.Text)
            DF001915 = txtDF001915.Text
            DF001916 = txtDF001916.Text
            DF001917 = CDecVS(txtDF001917.Text)
            DF001920 = CDecVS(txtDF001920.Text)

            ' DN fields are copied as raw text, with no number conversion and no date-mask
            ' cleanup.
            DN001001 = txtDN001001.Text
            ' There are fifty-six DN fields, DN001001 to DN001056, one per text box, with no gaps
            ' in the numbering.
            DN001002 = txtDN001002.Text
            DN001003 = txtDN001003.Text
            DN001004 = txtDN001004.Text
            DN001005 = txtDN001005.Text
            DN001006 = txtDN001006.Text
            DN001007 = txtDN001007.Text
            DN001008 = txtDN001008.Text
            DN001009 = txtDN001009.Text
            DN001010 = txtDN001010.Text
            DN001011 = txtDN001011.Text
            DN001012 = txtDN001012.Text
            DN001013 = txtDN001013.Text
            DN001014 = txtDN001014.Text
            DN001015 = txtDN001015.Text
            DN001016 = txtDN001016.Text
            DN001017 = txtDN001017.Text
            DN001018 = txtDN001018.Text
            DN001019 = txtDN001019.Text
            DN001020 = txtDN001020.Text
            DN001021 = txtDN001021.Text
            DN001022 = txtDN001022.Text
            DN001023 = txtDN001023.Text
            DN001024 = txtDN001024.Text
            DN001025 = txtDN001025.Text
            DN001026 = txtDN001026.Text
            DN001027 = txtDN001027.Text
            DN001028 = txtDN001028.Text
            DN001029 = txtDN001029.Text
            DN001030 = txtDN001030.Text
            DN001031 = txtDN001031.Text
            DN001032 = txtDN001032.Text
            DN001033 = txtDN001033.Text
            DN001034 = txtDN001034.Text
            DN001035 = txtDN001035.Text
            DN001036 = txtDN001036.Text
            DN001037 = txtDN001037.Text
            DN001038 = txtDN001038.Text
            DN001039 = txtDN001039.Text
            DN001040 = txtDN001040.Text
            DN001041 = txtDN001041.Text
            DN001042 = txtDN001042.Text
            DN001043 = txtDN001043.Text
            DN001044 = txtDN001044.Text
            DN001045 = txtDN001045.Text
            DN001046 = txtDN001046.Text
            DN001047 = txtDN001047.Text
            DN001048 = txtDN001048.Text
            DN001049 = txtDN001049.Text
            DN001050 = txtDN001050.Text
            DN001051 = txtDN001051.Text
            DN001052 = txtDN001052.Text
            DN001053 = txtDN001053.Text
            DN001054 = txtDN001054.Text
            DN001055 = txtDN001055.Text
            ' This is the last DN field. Only ANNOTAZIONI follows before the G block closes.
            DN001056 = txtDN001056.Text

            ' The notes sit inside the G block, so they are saved only while chkQuadroG is ticked.
            ANNOTAZIONI = txtANNOTAZIONI.Text

        End If

        ' Without this, the normal path would fall straight into the error handler below.
        Exit Sub

' Errore is reached from a failing statement anywhere in the routine, inside or outside the L, H
' and G blocks. Err still holds that failure's number and text when GestioneERRORE is called.
Errore:
        ' The cursor goes back to the default before GestioneERRORE is asked how to continue.
        Cursor.Current = Cursors.Default
        ' A result of "N" ends the routine, and every field after the failing statement keeps the
        ' value it held before this save. Any other result resumes. The handler stays armed after
        ' Resume Next, so each later failure goes through the same choice again.
        If GestioneERRORE(Err.Number, Err.Description, "Salva", False) <> "N" Then
            ' Resume Next skips only the statement that raised the error. The variable it was
            ' assigning keeps its previous value rather than being cleared. After such a save,
            ' shared storage can hold new input next to values left over from an earlier save.
            Resume Next
        End If
    End Sub

End Class
