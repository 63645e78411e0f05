' Holds the entry form for a single row, with three flows. Rigo stores the edit flag, the G/H/L
' flags, the progressive number and the model type in fields, fills the combos, and in edit mode
' copies values from Dato into the editors. cmdOk runs ControllaDati, saves, may first split off
' an extra H module, and then hands the module numbers and ProgressivoCU to
' frmModello.AggiungiRiga before closing. The comune fields clear their province and code on a
' keystroke and fill them again on losing focus. Rigo sets the fields that the OK handler later
' reads.
Partial Public Class frmCU
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Friend WithEvents chkLB001402 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Label824 As Label
    Friend WithEvents Label825 As Label
    Friend WithEvents Label826 As Label
    Friend WithEvents Label830 As Label
    Friend WithEvents Label831 As Label
    Friend WithEvents Label832 As Label
    Friend WithEvents Label833 As Label
    Friend WithEvents Label834 As Label
    Friend WithEvents Label835 As Label
    Friend WithEvents Label836 As Label
    Friend WithEvents Label837 As Label
    Friend WithEvents Label838 As Label
    Friend WithEvents Label839 As Label

#Region "Variabili Globali"
    ''' <summary>
    ''' Set by Rigo, and forced to True when an extra H module is created, before it goes to
    ''' AggiungiRiga.
    ''' </summary>
    Dim Modifica As Boolean = False
    Dim DatoAnomaloDettagli As Boolean = False
    Dim QuadroH As Boolean
    Dim QuadroG As Boolean
    Dim QuadroL As Boolean
    ''' <summary>
    ''' Kept only to be passed back to frmModello.AggiungiRiga when the row is confirmed.
    ''' </summary>
    Dim ProgressivoCU As Long
    ''' <summary>
    ''' "0" hides the send-type group in Rigo, and any other value shows it.
    ''' </summary>
    Private TipoModello As String = "0"
    ''' <summary>
    ''' Reset to False on each OK click before ControllaDati runs, so a value from an earlier click
    ''' is not reused.
    ''' </summary>
    Private CreaModuloH2 As Boolean = False
    ''' <summary>
    ''' Written into txtAU001007 with two decimals when the OK handler adds a new H module.
    ''' </summary>
    Private DiiferenzaH4H7 As Decimal = 0

#End Region

    ''' <summary>
    ''' The wait cursor covers InitializeComponent, which builds the many designer controls.
    ''' </summary>
    Public Sub New()

        ' Questa chiamata è richiesta da Progettazione Windows Form.
        Cursor.Current = Cursors.WaitCursor
        InitializeComponent()

        ' Aggiungere le eventuali istruzioni di inizializzazione dopo la chiamata a InitializeComponent().
        Cursor.Current = Cursors.Default
    End Sub
    ''' <summary>
    ''' With On Error GoTo, a failing assignment jumps to errLocale. Unless GestioneERRORE returns
    ''' "N", Resume Next skips only that statement and the rest of the form is still loaded.
    ''' </summary>
    Public Sub Rigo(ByVal bModifica As Boolean, ByVal bQuadroH As Boolean, ByVal bQuadroG As Boolean, ByVal bQuadroL As Boolean, ByVal bProgressivo As Long, ByVal bTipoModello As String)
        On Error GoTo errLocale

        Cursor.Current = Cursors.WaitCursor
        Modifica = bModifica
        QuadroH = bQuadroH
        QuadroG = bQuadroG
        QuadroL = bQuadroL
        ProgressivoCU = bProgressivo
        TipoModello = bTipoModello

        ' The combos are filled before any EditValue is assigned from Dato.
        RiempiCombo()
        If Modifica = True Then

            txtCF.Text = Dato(1)
            txtCOGNOME.Text = Dato(2)
            txtNOME.Text = Dato(3)
            cmbSESSO.EditValue = Dato(4)
            txtDATANASCITA.Text = Dato(5)
            txtCOMUNENASCITA.Text = Dato(6)
            txtPRNASCITA.Text = Dato(7)
            cmbCATECORIEPARTICOLARI.EditValue = Dato(8)
            cmbEVENTIECCEZ.EditValue = Dato(9)
            cmbCASIDIESCLUSIONE.EditValue = Dato(10)
            txtCOMUNE2025.Text = Dato(11)
            txtPR2025.Text = Dato(12)
            txtCODICECOMUNE2025.Text = Dato(13)
            txtCOMUNE2026.Text = Dato(14)
            txtPR2026.Text = Dato(15)
            txtCODICECOMUNE2026.Text = Dato(16)
            txtRCF.Text = Dato(17)
            txtECF.Text = Dato(18)
            txtELOCALITA.Text = Dato(19)
            chkELUOGOATTINENZA.Checked = Dato(39)
            txtEINDIRIZZO.Text = Dato(20)
            cmbECODICESTATO.EditValue = Dato(21)
            chkENORESSHUMAKER.Checked = Dato(32)
            chkEFRONTALIERE.Checked = Dato(40)
            chkQuadroG.Checked = QuadroG
            chkQuadroH.Checked = QuadroH
            chkQuadroL.Checked = QuadroL
            txtORDINEINTERNO.Text = Dato(25)
            If QuadroG = True Then
                ' A stored count below 1 is raised to 1. For example, Dato(26)=0 becomes 1, so
                ' Maximum and Value are both 1 and the spinner starts on the last module.
                If Dato(26) < 1 Then
                    Dato(26) = 1
                End If
                udNModuliG.Maximum = Dato(26)
                udNModuliG.Value = Dato(26)
                ' The handler is called directly, so its work runs even when Value did not change
                ' and no event fires.
                Call udNModuliG_ValueChanged(Nothing, Nothing)
            End If

            If QuadroH = True Then
                If Dato(27) < 1 Then
                    Dato(27) = 1
                End If
                udNModuliH.Maximum = Dato(27)
                udNModuliH.Value = Dato(27)
                Call udNModuliH_ValueChanged(Nothing, Nothing)
            End If
            If QuadroL = True Then
                If Dato(36) < 1 Then
                    Dato(36) = 1
                End If
                udNModuliL.Maximum = Dato(36)
                udNModuliL.Value = Dato(36)
                Call udNModuliL_ValueChanged(Nothing, Nothing)
            End If

            If TipoModello = "0" Then
                grpTIPOINVIO.Visible = False
            Else
                grpTIPOINVIO.Visible = True
                ' Only "1" or "2" selects an option. Any other value leaves both options as the
                ' designer set them.
                Select Case Dato(28)
                    Case "1"
                        optTipoInvio_1.Checked = True
                        optTipoInvio_2.Checked = False
                    Case "2"
                        optTipoInvio_2.Checked = True
                        optTipoInvio_1.Checked = False
                End Select
            End If

            txtPROTOCOLLO_SOST_ANN.Text = Dato(29)
            txtPROTOCOLLO.Text = Dato(30)
            chkFLAGCONFERMA.Checked = Dato(38)
        Else
            If TipoModello = "0" Then
                grpTIPOINVIO.Visible = False
            Else
                grpTIPOINVIO.Visible = True
                Select Case Dato(28)
                    Case "1"
                        optTipoInvio_1.Checked = True
                        optTipoInvio_2.Checked = False
                    Case "2"
                        optTipoInvio_2.Checked = True
                        optTipoInvio_1.Checked = False
                End Select
            End If
            txtPROTOCOLLO_SOST_ANN.Text = Dato(29)
            txtPROTOCOLLO.Text = Dato(30)
            chkFLAGCONFERMA.Checked = Dato(38)
        End If
        ' Pages and buttons follow the checkboxes. In new mode the checkboxes keep their designer
        ' state, because only the edit branch sets them from the flags.
        tabG.PageEnabled = chkQuadroG.Checked
        tabH.PageEnabled = chkQuadroH.Checked
        tabL.PageEnabled = chkQuadroL.Checked

        cmdQuadroG.Enabled = chkQuadroG.Checked
        cmdQuadroH.Enabled = chkQuadroH.Checked
        cmdQuadroL.Enabled = chkQuadroL.Checked

        Cursor.Current = Cursors.Default
        Exit Sub
errLocale:
        Cursor.Current = Cursors.Default

        ' Any result other than "N" resumes at the statement after the one that failed.
        If GestioneERRORE(Err.Number, Err.Description, "Rigo", False) <> "N" Then
            Resume Next
        End If
    End Sub

    Private Sub cmdOk_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdOk.ItemClick
        CreaModuloH2 = False

        ' Nothing is saved or closed when ControllaDati returns False, so the user stays on the
        ' form.
        If ControllaDati() = True Then
            ' When a split is requested, the current H data is saved as is. The spinner then moves
            ' to a new last module (for example Maximum 2 becomes 3 and Value 3), its fields are
            ' reset, and AU001006 is set to "25" and AU001007 to the difference. The Salva call
            ' after the If then saves this new module.
            If CreaModuloH2 = True Then
                Salva()
                SalvaH()
                Modifica = True
                udNModuliH.Maximum += 1
                udNModuliH.Value = udNModuliH.Maximum
                cmbAU001001.EditValue = ""
                txtAU001004.Text = "0"
                cmbAU001006.EditValue = "25"
                txtAU001007.Text = FormatNumber(DiiferenzaH4H7, 2)
            End If
            Salva()

            ' NModuloQH, NModuloQG and NModuloQL are read here after all saving, so they reflect
            ' the module added above.
            frmModello.AggiungiRiga(Modifica, NModuloQH, NModuloQG, NModuloQL, False, ProgressivoCU)
            Me.Close()
            Me.Dispose()
        End If
    End Sub
    ''' <summary>
    ''' Any keystroke in a comune field clears the dependent province (and code), so the LostFocus
    ''' handler works them out again for the new name.
    ''' </summary>
    Private Sub txtComune_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtCOMUNENASCITA.KeyPress, txtCOMUNE2026.KeyPress, txtCOMUNE2025.KeyPress
        On Error GoTo errLocale
        Dim t As DevExpress.XtraEditors.TextEdit = CType(sender, DevExpress.XtraEditors.TextEdit)
        ' The handler is shared by three controls, so it branches on the sender's Name.
        Select Case sender.Name
            Case "txtCOMUNENASCITA"
                txtPRNASCITA.Text = ""
            Case "txtCOMUNE2025"
                txtPR2025.Text = ""
                txtCODICECOMUNE2025.Text = ""
            Case "txtCOMUNE2026"
                txtPR2026.Text = ""
                txtCODICECOMUNE2026.Text = ""
        End Select
        Exit Sub
errLocale:
        Cursor.Current = Cursors.Default
        If GestioneERRORE(Err.Number, Err.Description, "txtComune_KeyPress", False) <> "N" Then
            Resume Next
        End If
    End Sub
    ''' <summary>
    ''' Each case fills a province or code only when it is blank, so values the user typed are kept.
    ''' Clearing by KeyPress is what makes an edited comune get new values.
    ''' </summary>
    Private Sub txtComune_LostFocus(sender As Object, e As EventArgs) Handles txtCOMUNENASCITA.LostFocus, txtCOMUNE2026.LostFocus, txtCOMUNE2025.LostFocus, txtLB001006.LostFocus, txtLB001106.LostFocus, txtLB001206.LostFocus, txtLB001306.LostFocus, txtLB001406.LostFocus
        On Error GoTo errLocale
        Dim t As DevExpress.XtraEditors.TextEdit = CType(sender, DevExpress.XtraEditors.TextEdit)
        Select Case sender.Name

            Case "txtCOMUNENASCITA"
                If Trim(txtPRNASCITA.Text) = "" Then
                    txtPRNASCITA.Text = ProvinciaDaComune(t.Text)
                End If
            Case "txtCOMUNE2025"
                If Trim(txtPR2025.Text) = "" Then
                    txtPR2025.Text = ProvinciaDaComune(txtCOMUNE2025.Text)
                End If
                If Trim(txtCODICECOMUNE2025.Text) = "" Then
                    txtCODICECOMUNE2025.Text = CodiceComuneDaComune(txtCOMUNE2025.Text)
                End If
            Case "txtCOMUNE2026"
                If Trim(txtPR2026.Text) = "" Then
                    txtPR2026.Text = ProvinciaDaComune(txtCOMUNE2026.Text)
                End If
                If Trim(txtCODICECOMUNE2026.Text) = "" Then
                    txtCODICECOMUNE2026.Text = CodiceComuneDaComune(txtCOMUNE2026.Text)
                End If
            ' The LB001x06 fields are not in the KeyPress handler's list, so here their province
            ' (x07) and code (x08) are filled only while they are still blank. For example,
            ' txtLB001006 fills txtLB001007 and txtLB001008.
            Case "txtLB001006"
                If Trim(txtLB001007.Text) = "" Then
                    txtLB001007.Text = ProvinciaDaComune(txtLB001006.Text)
                End If
                If Trim(txtLB001008.Text) = "" Then
                    txtLB001008.Text = CodiceComuneDaComune(txtLB001006.Text)
                End If
            Case "txtLB001106"
                If Trim(txtLB001107.Text) = "" Then
                    txtLB001107.Text = ProvinciaDaComune(txtLB001106.Text)
                End If
                If Trim(txtLB001108.Text) = "" Then
                    txtLB001108.Text = CodiceComuneDaComune(txtLB001106.Text)
                End If
            Case "txtLB001206"
                If Trim(txtLB001207.Text) = "" Then
                    txtLB001207.Text = ProvinciaDaComune(txtLB001206.Text)
                End If
                If Trim(txtLB001208.Text) = "" Then
                    txtLB001208.Text = CodiceComuneDaComune(txtLB001206.Text)
                End If
            Case "txtLB001306"
                If Trim(txtLB001307.Text) = "" Then
                    txtLB001307.Text = ProvinciaDaComune(txtLB001306.Text)
                End If
                If Trim(txtLB001308.Text) = "" Then
                    txtLB001308.Text = CodiceComuneDaComune(txtLB001306.Text)
                End If
            Case "txtLB001406"
                If Trim(txtLB001407.Text) = "" Then
                    txtLB001407.Text = ProvinciaDaComune(txtLB001406.Text)
                End If
                If Trim(txtLB001408.Text) = "" Then
                    txtLB001408.Text = CodiceComuneDaComune(txtLB001406.Text)
                End If
        End Select
        Exit Sub
errLocale:
        Cursor.Current = Cursors.Default

        ' As in Rigo, an error on one lookup skips to the next statement unless GestioneERRORE
        ' returns "N".
        If GestioneERRORE(Err.Number, Err.Description, "txtComune_LostFocus", False) <> "N" Then
            Resume Next
        End If


    End Sub



End Class
