Partial Class frmCU
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'tabPercipiente
        '
        Me.tabPercipiente.Controls.Add(Me.GroupControl5)
        Me.tabPercipiente.Controls.Add(Me.GroupControl4)
        Me.tabPercipiente.Controls.Add(Me.GroupControl1)
        Me.tabPercipiente.Name = "tabPercipiente"
        Me.tabPercipiente.Size = New System.Drawing.Size(1246, 592)
        Me.tabPercipiente.Text = "Percipiente"
        '
        'grpTIPOINVIO
        '
        Me.grpTIPOINVIO.Controls.Add(Me.txtPROTOCOLLO)
        Me.grpTIPOINVIO.Controls.Add(Me.Label266)
        Me.grpTIPOINVIO.Controls.Add(Me.txtPROTOCOLLO_SOST_ANN)
        Me.grpTIPOINVIO.Controls.Add(Me.Label267)
        Me.grpTIPOINVIO.Controls.Add(Me.optTipoInvio_2)
        Me.grpTIPOINVIO.Controls.Add(Me.optTipoInvio_1)
        Me.grpTIPOINVIO.Location = New System.Drawing.Point(1022, 253)
        Me.grpTIPOINVIO.Name = "grpTIPOINVIO"
        Me.grpTIPOINVIO.Size = New System.Drawing.Size(213, 207)
        Me.grpTIPOINVIO.TabIndex = 3
        Me.grpTIPOINVIO.Text = "Tipo di comunicazione"
        '
        'txtPROTOCOLLO
        '
        Me.txtPROTOCOLLO.EditValue = "000000"
        Me.txtPROTOCOLLO.Location = New System.Drawing.Point(5, 126)
        Me.txtPROTOCOLLO.Name = "txtPROTOCOLLO"
        Me.txtPROTOCOLLO.Properties.Appearance.Options.UseTextOptions = True
        Me.txtPROTOCOLLO.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtPROTOCOLLO.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtPROTOCOLLO.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.SimpleMaskManager))
        Me.txtPROTOCOLLO.Properties.MaskSettings.Set("MaskManagerSignature", "ignoreMaskBlank=True")
        Me.txtPROTOCOLLO.Properties.MaskSettings.Set("mask", "000000")
        Me.txtPROTOCOLLO.Properties.MaskSettings.Set("placeholder", Global.Microsoft.VisualBasic.ChrW(48))
        Me.txtPROTOCOLLO.Properties.MaxLength = 6
        Me.txtPROTOCOLLO.Properties.UseMaskAsDisplayFormat = True
        Me.txtPROTOCOLLO.Size = New System.Drawing.Size(81, 20)
        Me.txtPROTOCOLLO.TabIndex = 5
        '
        'Label266
        '
        Me.Label266.AutoSize = True
        Me.Label266.Location = New System.Drawing.Point(5, 110)
        Me.Label266.Name = "Label266"
        Me.Label266.Size = New System.Drawing.Size(114, 13)
        Me.Label266.TabIndex = 4
        Me.Label266.Text = "Protocollo documento:"
        '
        'txtPROTOCOLLO_SOST_ANN
        '
        Me.txtPROTOCOLLO_SOST_ANN.EditValue = "00000000000000000"
        Me.txtPROTOCOLLO_SOST_ANN.Location = New System.Drawing.Point(5, 87)
        Me.txtPROTOCOLLO_SOST_ANN.Name = "txtPROTOCOLLO_SOST_ANN"
        Me.txtPROTOCOLLO_SOST_ANN.Properties.Appearance.Options.UseTextOptions = True
        Me.txtPROTOCOLLO_SOST_ANN.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtPROTOCOLLO_SOST_ANN.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtPROTOCOLLO_SOST_ANN.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.SimpleMaskManager))
        Me.txtPROTOCOLLO_SOST_ANN.Properties.MaskSettings.Set("MaskManagerSignature", "ignoreMaskBlank=True")
        Me.txtPROTOCOLLO_SOST_ANN.Properties.MaskSettings.Set("mask", "00000000000000000")
        Me.txtPROTOCOLLO_SOST_ANN.Properties.MaskSettings.Set("placeholder", Global.Microsoft.VisualBasic.ChrW(48))
        Me.txtPROTOCOLLO_SOST_ANN.Properties.MaxLength = 17
        Me.txtPROTOCOLLO_SOST_ANN.Properties.UseMaskAsDisplayFormat = True
        Me.txtPROTOCOLLO_SOST_ANN.Size = New System.Drawing.Size(135, 20)
        Me.txtPROTOCOLLO_SOST_ANN.TabIndex = 3
        '
        'Label267
        '
        Me.Label267.Location = New System.Drawing.Point(5, 71)
        Me.Label267.Name = "Label267"
        Me.Label267.Size = New System.Drawing.Size(203, 19)
        Me.Label267.TabIndex = 2
        Me.Label267.Text = "Protocollo cert. da sostituire/annullare:"
        '
        'optTipoInvio_2
        '
        Me.optTipoInvio_2.AutoSize = True
        Me.optTipoInvio_2.Location = New System.Drawing.Point(6, 49)
        Me.optTipoInvio_2.Name = "optTipoInvio_2"
        Me.optTipoInvio_2.Size = New System.Drawing.Size(165, 17)
        Me.optTipoInvio_2.TabIndex = 1
        Me.optTipoInvio_2.TabStop = True
        Me.optTipoInvio_2.Text = "Certificazioni di Annullamento"
        Me.optTipoInvio_2.UseVisualStyleBackColor = True
        '
        'optTipoInvio_1
        '
        Me.optTipoInvio_1.AutoSize = True
        Me.optTipoInvio_1.Location = New System.Drawing.Point(5, 26)
        Me.optTipoInvio_1.Name = "optTipoInvio_1"
        Me.optTipoInvio_1.Size = New System.Drawing.Size(158, 17)
        Me.optTipoInvio_1.TabIndex = 0
        Me.optTipoInvio_1.TabStop = True
        Me.optTipoInvio_1.Text = "Certificazioni di Sostituzione"
        Me.optTipoInvio_1.UseVisualStyleBackColor = True
        '
        'GroupControl6
        '
        Me.GroupControl6.Controls.Add(Me.chkEFRONTALIERE)
        Me.GroupControl6.Controls.Add(Me.chkELUOGOATTINENZA)
        Me.GroupControl6.Controls.Add(Me.chkENORESSHUMAKER)
        Me.GroupControl6.Controls.Add(Me.cmbECODICESTATO)
        Me.GroupControl6.Controls.Add(Me.txtEINDIRIZZO)
        Me.GroupControl6.Controls.Add(Me.txtELOCALITA)
        Me.GroupControl6.Controls.Add(Me.txtECF)
        Me.GroupControl6.Controls.Add(Me.Label20)
        Me.GroupControl6.Controls.Add(Me.Label19)
        Me.GroupControl6.Controls.Add(Me.Label18)
        Me.GroupControl6.Controls.Add(Me.Label17)
        Me.GroupControl6.Location = New System.Drawing.Point(3, 318)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(1013, 142)
        Me.GroupControl6.TabIndex = 2
        Me.GroupControl6.Text = "RISERVATO AI PERCIPIENTI ESTERI"
        '
        'chkEFRONTALIERE
        '
        Me.chkEFRONTALIERE.Location = New System.Drawing.Point(411, 117)
        Me.chkEFRONTALIERE.Name = "chkEFRONTALIERE"
        Me.chkEFRONTALIERE.Properties.Caption = "46 - Frontaliere"
        Me.chkEFRONTALIERE.Size = New System.Drawing.Size(164, 20)
        Me.chkEFRONTALIERE.TabIndex = 10
        '
        'chkELUOGOATTINENZA
        '
        Me.chkELUOGOATTINENZA.Location = New System.Drawing.Point(8, 78)
        Me.chkELUOGOATTINENZA.Name = "chkELUOGOATTINENZA"
        Me.chkELUOGOATTINENZA.Properties.Caption = "42 - Luogo di attinenza"
        Me.chkELUOGOATTINENZA.Size = New System.Drawing.Size(164, 20)
        Me.chkELUOGOATTINENZA.TabIndex = 9
        '
        'chkENORESSHUMAKER
        '
        Me.chkENORESSHUMAKER.Location = New System.Drawing.Point(11, 117)
        Me.chkENORESSHUMAKER.Name = "chkENORESSHUMAKER"
        Me.chkENORESSHUMAKER.Properties.Caption = "44 - Non residenti Schumacker"
        Me.chkENORESSHUMAKER.Size = New System.Drawing.Size(164, 20)
        Me.chkENORESSHUMAKER.TabIndex = 6
        '
        'cmbECODICESTATO
        '
        Me.cmbECODICESTATO.Location = New System.Drawing.Point(221, 117)
        Me.cmbECODICESTATO.Name = "cmbECODICESTATO"
        Me.cmbECODICESTATO.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbECODICESTATO.Size = New System.Drawing.Size(153, 20)
        Me.cmbECODICESTATO.TabIndex = 8
        '
        'txtEINDIRIZZO
        '
        Me.txtEINDIRIZZO.Location = New System.Drawing.Point(224, 78)
        Me.txtEINDIRIZZO.Name = "txtEINDIRIZZO"
        Me.txtEINDIRIZZO.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtEINDIRIZZO.Properties.MaxLength = 40
        Me.txtEINDIRIZZO.Size = New System.Drawing.Size(350, 20)
        Me.txtEINDIRIZZO.TabIndex = 5
        '
        'txtELOCALITA
        '
        Me.txtELOCALITA.Location = New System.Drawing.Point(224, 39)
        Me.txtELOCALITA.Name = "txtELOCALITA"
        Me.txtELOCALITA.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtELOCALITA.Properties.MaxLength = 40
        Me.txtELOCALITA.Size = New System.Drawing.Size(400, 20)
        Me.txtELOCALITA.TabIndex = 3
        '
        'txtECF
        '
        Me.txtECF.Location = New System.Drawing.Point(8, 39)
        Me.txtECF.Name = "txtECF"
        Me.txtECF.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtECF.Properties.MaxLength = 16
        Me.txtECF.Size = New System.Drawing.Size(160, 20)
        Me.txtECF.TabIndex = 1
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(221, 101)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(124, 13)
        Me.Label20.TabIndex = 7
        Me.Label20.Text = "45 - Codice Stato estero"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(224, 62)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(120, 13)
        Me.Label19.TabIndex = 4
        Me.Label19.Text = "43 - Via e numero civico"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(221, 23)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(159, 13)
        Me.Label18.TabIndex = 2
        Me.Label18.Text = "41 - Località di residenza estera"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(8, 23)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(210, 13)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "40 - Codice di identificazione fiscale estero"
        '
        'GroupControl5
        '
        Me.GroupControl5.Controls.Add(Me.txtRCF)
        Me.GroupControl5.Controls.Add(Me.Label14)
        Me.GroupControl5.Location = New System.Drawing.Point(3, 253)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(1013, 62)
        Me.GroupControl5.TabIndex = 1
        Me.GroupControl5.Text = "DATI RELATIVI AL RAPPRESENTANTE"
        '
        'txtRCF
        '
        Me.txtRCF.Location = New System.Drawing.Point(8, 39)
        Me.txtRCF.Name = "txtRCF"
        Me.txtRCF.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtRCF.Properties.MaxLength = 16
        Me.txtRCF.Size = New System.Drawing.Size(160, 20)
        Me.txtRCF.TabIndex = 1
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(8, 23)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(96, 13)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "30 - Codice Fiscale"
        '
        'GroupControl4
        '
        Me.GroupControl4.Controls.Add(Me.chkFLAGCONFERMA)
        Me.GroupControl4.Controls.Add(Me.Label265)
        Me.GroupControl4.Controls.Add(Me.cmdQuadroL)
        Me.GroupControl4.Controls.Add(Me.cmdQuadroH)
        Me.GroupControl4.Controls.Add(Me.cmdQuadroG)
        Me.GroupControl4.Controls.Add(Me.chkQuadroL)
        Me.GroupControl4.Controls.Add(Me.chkQuadroH)
        Me.GroupControl4.Controls.Add(Me.chkQuadroG)
        Me.GroupControl4.Controls.Add(Me.txtORDINEINTERNO)
        Me.GroupControl4.Location = New System.Drawing.Point(3, 462)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(1232, 119)
        Me.GroupControl4.TabIndex = 4
        Me.GroupControl4.Text = "QUADRI COMPILATI"
        '
        'chkFLAGCONFERMA
        '
        Me.chkFLAGCONFERMA.Location = New System.Drawing.Point(582, 96)
        Me.chkFLAGCONFERMA.Name = "chkFLAGCONFERMA"
        Me.chkFLAGCONFERMA.Properties.Caption = "Flag Conf. Singola Cert. per i contr. di rispond."
        Me.chkFLAGCONFERMA.Size = New System.Drawing.Size(285, 20)
        Me.chkFLAGCONFERMA.TabIndex = 8
        '
        'Label265
        '
        Me.Label265.Location = New System.Drawing.Point(579, 23)
        Me.Label265.Name = "Label265"
        Me.Label265.Size = New System.Drawing.Size(290, 31)
        Me.Label265.TabIndex = 6
        Me.Label265.Text = "Raggruppamento (campo facoltativo ad uso interno utilizzabile per l'ordinamento d" &
    "ella stampa dei percipienti)"
        '
        'cmdQuadroL
        '
        Me.cmdQuadroL.Location = New System.Drawing.Point(295, 90)
        Me.cmdQuadroL.Name = "cmdQuadroL"
        Me.cmdQuadroL.Size = New System.Drawing.Size(270, 26)
        Me.cmdQuadroL.TabIndex = 5
        Me.cmdQuadroL.Text = "Vai al quadro Certif. Redd. - Locaz. Brevi >>"
        '
        'cmdQuadroH
        '
        Me.cmdQuadroH.Location = New System.Drawing.Point(295, 58)
        Me.cmdQuadroH.Name = "cmdQuadroH"
        Me.cmdQuadroH.Size = New System.Drawing.Size(270, 26)
        Me.cmdQuadroH.TabIndex = 3
        Me.cmdQuadroH.Text = "Vai al quadro Lav. Aut. Provv. e Redd. Div. >>"
        '
        'cmdQuadroG
        '
        Me.cmdQuadroG.Location = New System.Drawing.Point(295, 26)
        Me.cmdQuadroG.Name = "cmdQuadroG"
        Me.cmdQuadroG.Size = New System.Drawing.Size(270, 26)
        Me.cmdQuadroG.TabIndex = 1
        Me.cmdQuadroG.Text = "Vai al quadro Lav.Dip. e Ass. >>"
        '
        'chkQuadroL
        '
        Me.chkQuadroL.Location = New System.Drawing.Point(5, 93)
        Me.chkQuadroL.Name = "chkQuadroL"
        Me.chkQuadroL.Properties.Caption = "Certificazione Redditi - Locazioni Brevi"
        Me.chkQuadroL.Size = New System.Drawing.Size(284, 20)
        Me.chkQuadroL.TabIndex = 4
        '
        'chkQuadroH
        '
        Me.chkQuadroH.Location = New System.Drawing.Point(5, 61)
        Me.chkQuadroH.Name = "chkQuadroH"
        Me.chkQuadroH.Properties.Caption = "Lavoro Autonomo Provvigioni e Redditi Diversi"
        Me.chkQuadroH.Size = New System.Drawing.Size(281, 20)
        Me.chkQuadroH.TabIndex = 2
        '
        'chkQuadroG
        '
        Me.chkQuadroG.Location = New System.Drawing.Point(5, 29)
        Me.chkQuadroG.Name = "chkQuadroG"
        Me.chkQuadroG.Properties.Caption = "Lavoro Dipendente, Assimilati ed Assistenza Fiscale"
        Me.chkQuadroG.Size = New System.Drawing.Size(284, 20)
        Me.chkQuadroG.TabIndex = 0
        '
        'txtORDINEINTERNO
        '
        Me.txtORDINEINTERNO.Location = New System.Drawing.Point(582, 58)
        Me.txtORDINEINTERNO.Name = "txtORDINEINTERNO"
        Me.txtORDINEINTERNO.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtORDINEINTERNO.Properties.MaxLength = 100
        Me.txtORDINEINTERNO.Size = New System.Drawing.Size(285, 37)
        Me.txtORDINEINTERNO.TabIndex = 7
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.Controls.Add(Me.txtSTATOESTERO)
        Me.GroupControl1.Controls.Add(Me.Label63)
        Me.GroupControl1.Controls.Add(Me.GroupControl3)
        Me.GroupControl1.Controls.Add(Me.GroupControl2)
        Me.GroupControl1.Controls.Add(Me.cmbCASIDIESCLUSIONE)
        Me.GroupControl1.Controls.Add(Me.cmbEVENTIECCEZ)
        Me.GroupControl1.Controls.Add(Me.cmbCATECORIEPARTICOLARI)
        Me.GroupControl1.Controls.Add(Me.txtPRNASCITA)
        Me.GroupControl1.Controls.Add(Me.txtCOMUNENASCITA)
        Me.GroupControl1.Controls.Add(Me.cmbSESSO)
        Me.GroupControl1.Controls.Add(Me.txtDATANASCITA)
        Me.GroupControl1.Controls.Add(Me.txtNOME)
        Me.GroupControl1.Controls.Add(Me.txtCOGNOME)
        Me.GroupControl1.Controls.Add(Me.txtCF)
        Me.GroupControl1.Controls.Add(Me.Label258)
        Me.GroupControl1.Controls.Add(Me.Label7)
        Me.GroupControl1.Controls.Add(Me.Label6)
        Me.GroupControl1.Controls.Add(Me.Label5)
        Me.GroupControl1.Controls.Add(Me.Label4)
        Me.GroupControl1.Controls.Add(Me.Label3)
        Me.GroupControl1.Controls.Add(Me.Label2)
        Me.GroupControl1.Controls.Add(Me.Label1)
        Me.GroupControl1.Controls.Add(Me.Label12)
        Me.GroupControl1.Controls.Add(Me.Label9)
        Me.GroupControl1.Location = New System.Drawing.Point(3, 3)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(1232, 249)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "DATI RELATIVI AL DIPENDENTE, PENSIONATO O ALTRO PERCETTORE DELLE SOMME"
        '
        'txtSTATOESTERO
        '
        Me.txtSTATOESTERO.Location = New System.Drawing.Point(795, 78)
        Me.txtSTATOESTERO.Name = "txtSTATOESTERO"
        Me.txtSTATOESTERO.Properties.Appearance.Options.UseTextOptions = True
        Me.txtSTATOESTERO.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtSTATOESTERO.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtSTATOESTERO.Properties.MaxLength = 3
        Me.txtSTATOESTERO.Size = New System.Drawing.Size(35, 20)
        Me.txtSTATOESTERO.TabIndex = 22
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(778, 62)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(89, 13)
        Me.Label63.TabIndex = 21
        Me.Label63.Text = "11 - Stato estero"
        '
        'GroupControl3
        '
        Me.GroupControl3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl3.Controls.Add(Me.txtCODICECOMUNE2026)
        Me.GroupControl3.Controls.Add(Me.txtPR2026)
        Me.GroupControl3.Controls.Add(Me.txtCOMUNE2026)
        Me.GroupControl3.Controls.Add(Me.Label13)
        Me.GroupControl3.Controls.Add(Me.Label15)
        Me.GroupControl3.Controls.Add(Me.Label16)
        Me.GroupControl3.Location = New System.Drawing.Point(11, 169)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(1216, 64)
        Me.GroupControl3.TabIndex = 0
        Me.GroupControl3.Text = "DOMICILIO FISCALE ALL’ 1/1/2026"
        '
        'txtCODICECOMUNE2026
        '
        Me.txtCODICECOMUNE2026.Location = New System.Drawing.Point(462, 41)
        Me.txtCODICECOMUNE2026.Name = "txtCODICECOMUNE2026"
        Me.txtCODICECOMUNE2026.Properties.Appearance.Options.UseTextOptions = True
        Me.txtCODICECOMUNE2026.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtCODICECOMUNE2026.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCODICECOMUNE2026.Properties.MaxLength = 4
        Me.txtCODICECOMUNE2026.Size = New System.Drawing.Size(55, 20)
        Me.txtCODICECOMUNE2026.TabIndex = 5
        '
        'txtPR2026
        '
        Me.txtPR2026.Location = New System.Drawing.Point(377, 40)
        Me.txtPR2026.Name = "txtPR2026"
        Me.txtPR2026.Properties.Appearance.Options.UseTextOptions = True
        Me.txtPR2026.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtPR2026.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtPR2026.Properties.MaxLength = 2
        Me.txtPR2026.Size = New System.Drawing.Size(35, 20)
        Me.txtPR2026.TabIndex = 3
        '
        'txtCOMUNE2026
        '
        Me.txtCOMUNE2026.Location = New System.Drawing.Point(8, 40)
        Me.txtCOMUNE2026.Name = "txtCOMUNE2026"
        Me.txtCOMUNE2026.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCOMUNE2026.Properties.MaxLength = 35
        Me.txtCOMUNE2026.Size = New System.Drawing.Size(350, 20)
        Me.txtCOMUNE2026.TabIndex = 1
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(440, 23)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(103, 13)
        Me.Label13.TabIndex = 4
        Me.Label13.Text = "26 - Codice Comune"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(361, 23)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(72, 13)
        Me.Label15.TabIndex = 2
        Me.Label15.Text = "25 - Provincia"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(5, 23)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(68, 13)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "24 - Comune"
        '
        'GroupControl2
        '
        Me.GroupControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl2.Controls.Add(Me.txtCODICECOMUNE2025)
        Me.GroupControl2.Controls.Add(Me.txtPR2025)
        Me.GroupControl2.Controls.Add(Me.txtCOMUNE2025)
        Me.GroupControl2.Controls.Add(Me.Label11)
        Me.GroupControl2.Controls.Add(Me.Label8)
        Me.GroupControl2.Controls.Add(Me.Label10)
        Me.GroupControl2.Location = New System.Drawing.Point(11, 101)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(1216, 63)
        Me.GroupControl2.TabIndex = 23
        Me.GroupControl2.Text = "DOMICILIO FISCALE ALL’ 1/1/2025"
        '
        'txtCODICECOMUNE2025
        '
        Me.txtCODICECOMUNE2025.Location = New System.Drawing.Point(462, 40)
        Me.txtCODICECOMUNE2025.Name = "txtCODICECOMUNE2025"
        Me.txtCODICECOMUNE2025.Properties.Appearance.Options.UseTextOptions = True
        Me.txtCODICECOMUNE2025.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtCODICECOMUNE2025.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCODICECOMUNE2025.Properties.MaxLength = 4
        Me.txtCODICECOMUNE2025.Size = New System.Drawing.Size(55, 20)
        Me.txtCODICECOMUNE2025.TabIndex = 5
        '
        'txtPR2025
        '
        Me.txtPR2025.Location = New System.Drawing.Point(377, 39)
        Me.txtPR2025.Name = "txtPR2025"
        Me.txtPR2025.Properties.Appearance.Options.UseTextOptions = True
        Me.txtPR2025.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtPR2025.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtPR2025.Properties.MaxLength = 2
        Me.txtPR2025.Size = New System.Drawing.Size(35, 20)
        Me.txtPR2025.TabIndex = 3
        '
        'txtCOMUNE2025
        '
        Me.txtCOMUNE2025.Location = New System.Drawing.Point(8, 39)
        Me.txtCOMUNE2025.Name = "txtCOMUNE2025"
        Me.txtCOMUNE2025.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCOMUNE2025.Properties.MaxLength = 35
        Me.txtCOMUNE2025.Size = New System.Drawing.Size(350, 20)
        Me.txtCOMUNE2025.TabIndex = 1
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(440, 23)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(103, 13)
        Me.Label11.TabIndex = 4
        Me.Label11.Text = "22 - Codice Comune"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(361, 23)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(72, 13)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "21 - Provincia"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(5, 23)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(68, 13)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "20 - Comune"
        '
        'cmbCASIDIESCLUSIONE
        '
        Me.cmbCASIDIESCLUSIONE.Location = New System.Drawing.Point(699, 78)
        Me.cmbCASIDIESCLUSIONE.Name = "cmbCASIDIESCLUSIONE"
        Me.cmbCASIDIESCLUSIONE.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbCASIDIESCLUSIONE.Size = New System.Drawing.Size(67, 20)
        Me.cmbCASIDIESCLUSIONE.TabIndex = 20
        '
        'cmbEVENTIECCEZ
        '
        Me.cmbEVENTIECCEZ.Location = New System.Drawing.Point(613, 78)
        Me.cmbEVENTIECCEZ.Name = "cmbEVENTIECCEZ"
        Me.cmbEVENTIECCEZ.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbEVENTIECCEZ.Size = New System.Drawing.Size(67, 20)
        Me.cmbEVENTIECCEZ.TabIndex = 18
        '
        'cmbCATECORIEPARTICOLARI
        '
        Me.cmbCATECORIEPARTICOLARI.Location = New System.Drawing.Point(473, 78)
        Me.cmbCATECORIEPARTICOLARI.Name = "cmbCATECORIEPARTICOLARI"
        Me.cmbCATECORIEPARTICOLARI.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbCATECORIEPARTICOLARI.Size = New System.Drawing.Size(117, 20)
        Me.cmbCATECORIEPARTICOLARI.TabIndex = 16
        '
        'txtPRNASCITA
        '
        Me.txtPRNASCITA.Location = New System.Drawing.Point(411, 78)
        Me.txtPRNASCITA.Name = "txtPRNASCITA"
        Me.txtPRNASCITA.Properties.Appearance.Options.UseTextOptions = True
        Me.txtPRNASCITA.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtPRNASCITA.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtPRNASCITA.Properties.MaxLength = 2
        Me.txtPRNASCITA.Size = New System.Drawing.Size(35, 20)
        Me.txtPRNASCITA.TabIndex = 14
        '
        'txtCOMUNENASCITA
        '
        Me.txtCOMUNENASCITA.Location = New System.Drawing.Point(202, 78)
        Me.txtCOMUNENASCITA.Name = "txtCOMUNENASCITA"
        Me.txtCOMUNENASCITA.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCOMUNENASCITA.Properties.MaxLength = 35
        Me.txtCOMUNENASCITA.Size = New System.Drawing.Size(189, 20)
        Me.txtCOMUNENASCITA.TabIndex = 12
        '
        'cmbSESSO
        '
        Me.cmbSESSO.Location = New System.Drawing.Point(22, 78)
        Me.cmbSESSO.Name = "cmbSESSO"
        Me.cmbSESSO.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbSESSO.Size = New System.Drawing.Size(57, 20)
        Me.cmbSESSO.TabIndex = 8
        '
        'txtDATANASCITA
        '
        Me.txtDATANASCITA.EditValue = ""
        Me.txtDATANASCITA.Location = New System.Drawing.Point(104, 78)
        Me.txtDATANASCITA.Name = "txtDATANASCITA"
        Me.txtDATANASCITA.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDATANASCITA.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDATANASCITA.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.SimpleMaskManager))
        Me.txtDATANASCITA.Properties.MaskSettings.Set("mask", "00/00/0000")
        Me.txtDATANASCITA.Properties.MaxLength = 10
        Me.txtDATANASCITA.Size = New System.Drawing.Size(92, 20)
        Me.txtDATANASCITA.TabIndex = 10
        '
        'txtNOME
        '
        Me.txtNOME.Location = New System.Drawing.Point(420, 39)
        Me.txtNOME.Name = "txtNOME"
        Me.txtNOME.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNOME.Properties.MaxLength = 20
        Me.txtNOME.Size = New System.Drawing.Size(200, 20)
        Me.txtNOME.TabIndex = 5
        '
        'txtCOGNOME
        '
        Me.txtCOGNOME.Location = New System.Drawing.Point(174, 39)
        Me.txtCOGNOME.Name = "txtCOGNOME"
        Me.txtCOGNOME.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCOGNOME.Properties.MaxLength = 24
        Me.txtCOGNOME.Size = New System.Drawing.Size(240, 20)
        Me.txtCOGNOME.TabIndex = 3
        '
        'txtCF
        '
        Me.txtCF.Location = New System.Drawing.Point(8, 39)
        Me.txtCF.Name = "txtCF"
        Me.txtCF.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCF.Properties.MaxLength = 16
        Me.txtCF.Size = New System.Drawing.Size(160, 20)
        Me.txtCF.TabIndex = 1
        '
        'Label258
        '
        Me.Label258.Location = New System.Drawing.Point(696, 34)
        Me.Label258.Name = "Label258"
        Me.Label258.Size = New System.Drawing.Size(85, 41)
        Me.Label258.TabIndex = 19
        Me.Label258.Text = "10 - Casi di esclusione dalla precompilata"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(588, 62)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(107, 13)
        Me.Label7.TabIndex = 17
        Me.Label7.Text = "9 - Eventi eccezionali"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(470, 62)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(120, 13)
        Me.Label6.TabIndex = 15
        Me.Label6.Text = "8 - Categorie particolari"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(394, 62)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(78, 13)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "7 - Prov. nasc."
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(204, 62)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(190, 13)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "6 - Comune (o Stato estero) di nascita"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(101, 62)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(94, 13)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "5 - Data di nascita"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(8, 62)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(88, 13)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "4 - Sesso (M o F)"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(417, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(50, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "3 - Nome"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(8, 23)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(90, 13)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "1 - Codice Fiscale"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(171, 23)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(152, 13)
        Me.Label9.TabIndex = 2
        Me.Label9.Text = "2 - Cognome o Denominazione"
        '
        'tabG
        '
        Me.tabG.Controls.Add(Me.UiTabPageG)
        Me.tabG.Name = "tabG"
        Me.tabG.Size = New System.Drawing.Size(1246, 592)
        Me.tabG.Text = "Lavoro Dipendente, Assimilati ed Assistenza Fiscale"
        '
        'UiTabPageG
        '
        Me.UiTabPageG.AppearancePage.Header.Options.UseTextOptions = True
        Me.UiTabPageG.AppearancePage.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.UiTabPageG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UiTabPageG.Location = New System.Drawing.Point(0, 0)
        Me.UiTabPageG.MultiLine = DevExpress.Utils.DefaultBoolean.[True]
        Me.UiTabPageG.Name = "UiTabPageG"
        Me.UiTabPageG.SelectedTabPage = Me.UiTabPageG1
        Me.UiTabPageG.Size = New System.Drawing.Size(1246, 592)
        Me.UiTabPageG.TabIndex = 0
        Me.UiTabPageG.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.UiTabPageG1, Me.UiTabPageG2, Me.UiTabPageG3, Me.UiTabPageG4, Me.UiTabPageG5, Me.UiTabPageG6, Me.UiTabPageG7, Me.UiTabPageG8, Me.UiTabPageG9, Me.UiTabPageG10, Me.UiTabPageG11, Me.UiTabPageG12, Me.UiTabPageG13, Me.UiTabPageG14, Me.UiTabPageG15, Me.UiTabPageG16, Me.UiTabPageG17, Me.UiTabPageG18, Me.UiTabPageG19})
        '
        'UiTabPageG1
        '
        Me.UiTabPageG1.Controls.Add(Me.GroupControl11)
        Me.UiTabPageG1.Controls.Add(Me.GroupControl7)
        Me.UiTabPageG1.Controls.Add(Me.GroupControl8)
        Me.UiTabPageG1.Name = "UiTabPageG1"
        Me.UiTabPageG1.Size = New System.Drawing.Size(1244, 544)
        Me.UiTabPageG1.Text = "FISCALI pag.1"
        '
        'GroupControl11
        '
        Me.GroupControl11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl11.Controls.Add(Me.txtDB001013)
        Me.GroupControl11.Controls.Add(Me.Label54)
        Me.GroupControl11.Controls.Add(Me.cmbDB001011)
        Me.GroupControl11.Controls.Add(Me.txtDB001009)
        Me.GroupControl11.Controls.Add(Me.txtDB001008)
        Me.GroupControl11.Controls.Add(Me.txtDB001007)
        Me.GroupControl11.Controls.Add(Me.txtDB001006)
        Me.GroupControl11.Controls.Add(Me.txtDB001012)
        Me.GroupControl11.Controls.Add(Me.txtDB001005)
        Me.GroupControl11.Controls.Add(Me.txtDB001004)
        Me.GroupControl11.Controls.Add(Me.txtDB001003)
        Me.GroupControl11.Controls.Add(Me.txtDB001002)
        Me.GroupControl11.Controls.Add(Me.txtDB001001)
        Me.GroupControl11.Controls.Add(Me.chkDB001010)
        Me.GroupControl11.Controls.Add(Me.Label809)
        Me.GroupControl11.Controls.Add(Me.Label315)
        Me.GroupControl11.Controls.Add(Me.Label31)
        Me.GroupControl11.Controls.Add(Me.Label30)
        Me.GroupControl11.Controls.Add(Me.Label29)
        Me.GroupControl11.Controls.Add(Me.Label28)
        Me.GroupControl11.Controls.Add(Me.Label27)
        Me.GroupControl11.Controls.Add(Me.Label26)
        Me.GroupControl11.Controls.Add(Me.Label25)
        Me.GroupControl11.Controls.Add(Me.Label24)
        Me.GroupControl11.Controls.Add(Me.Label23)
        Me.GroupControl11.Controls.Add(Me.Label22)
        Me.GroupControl11.Controls.Add(Me.Label21)
        Me.GroupControl11.Location = New System.Drawing.Point(3, 64)
        Me.GroupControl11.Name = "GroupControl11"
        Me.GroupControl11.Size = New System.Drawing.Size(1231, 157)
        Me.GroupControl11.TabIndex = 1
        Me.GroupControl11.Text = "REDDITI"
        '
        'txtDB001013
        '
        Me.txtDB001013.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001013.Location = New System.Drawing.Point(766, 132)
        Me.txtDB001013.Name = "txtDB001013"
        Me.txtDB001013.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001013.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001013.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001013.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001013.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001013.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001013.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001013.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001013.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001013.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001013.Properties.MaxLength = 11
        Me.txtDB001013.Properties.NullText = "0"
        Me.txtDB001013.Properties.NullValuePrompt = "0"
        Me.txtDB001013.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001013.Size = New System.Drawing.Size(92, 20)
        Me.txtDB001013.TabIndex = 26
        '
        'Label54
        '
        Me.Label54.BackColor = System.Drawing.Color.Transparent
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(760, 85)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(98, 44)
        Me.Label54.TabIndex = 25
        Me.Label54.Text = "13 - Comp. corr. agli addetti alle corse ippiche"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'cmbDB001011
        '
        Me.cmbDB001011.Location = New System.Drawing.Point(581, 132)
        Me.cmbDB001011.Name = "cmbDB001011"
        Me.cmbDB001011.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbDB001011.Size = New System.Drawing.Size(67, 20)
        Me.cmbDB001011.TabIndex = 22
        '
        'txtDB001009
        '
        Me.txtDB001009.EditValue = ""
        Me.txtDB001009.Location = New System.Drawing.Point(347, 132)
        Me.txtDB001009.Name = "txtDB001009"
        Me.txtDB001009.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001009.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDB001009.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.SimpleMaskManager))
        Me.txtDB001009.Properties.MaskSettings.Set("mask", "00/00/0000")
        Me.txtDB001009.Properties.MaxLength = 10
        Me.txtDB001009.Size = New System.Drawing.Size(92, 20)
        Me.txtDB001009.TabIndex = 19
        '
        'txtDB001008
        '
        Me.txtDB001008.EditValue = ""
        Me.txtDB001008.Location = New System.Drawing.Point(249, 132)
        Me.txtDB001008.Name = "txtDB001008"
        Me.txtDB001008.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001008.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDB001008.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.SimpleMaskManager))
        Me.txtDB001008.Properties.MaskSettings.Set("mask", "00/00/0000")
        Me.txtDB001008.Properties.MaxLength = 10
        Me.txtDB001008.Size = New System.Drawing.Size(92, 20)
        Me.txtDB001008.TabIndex = 17
        '
        'txtDB001007
        '
        Me.txtDB001007.EditValue = "0"
        Me.txtDB001007.Location = New System.Drawing.Point(130, 132)
        Me.txtDB001007.Name = "txtDB001007"
        Me.txtDB001007.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001007.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDB001007.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001007.Properties.MaxLength = 3
        Me.txtDB001007.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001007.Size = New System.Drawing.Size(114, 20)
        Me.txtDB001007.TabIndex = 14
        '
        'txtDB001006
        '
        Me.txtDB001006.EditValue = "0"
        Me.txtDB001006.Location = New System.Drawing.Point(11, 132)
        Me.txtDB001006.Name = "txtDB001006"
        Me.txtDB001006.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001006.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDB001006.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001006.Properties.MaxLength = 3
        Me.txtDB001006.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001006.Size = New System.Drawing.Size(114, 20)
        Me.txtDB001006.TabIndex = 12
        '
        'txtDB001012
        '
        Me.txtDB001012.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001012.Location = New System.Drawing.Point(668, 132)
        Me.txtDB001012.Name = "txtDB001012"
        Me.txtDB001012.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001012.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001012.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001012.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001012.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001012.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001012.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001012.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001012.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001012.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001012.Properties.MaxLength = 11
        Me.txtDB001012.Properties.NullText = "0"
        Me.txtDB001012.Properties.NullValuePrompt = "0"
        Me.txtDB001012.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001012.Size = New System.Drawing.Size(92, 20)
        Me.txtDB001012.TabIndex = 24
        '
        'txtDB001005
        '
        Me.txtDB001005.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001005.Location = New System.Drawing.Point(631, 65)
        Me.txtDB001005.Name = "txtDB001005"
        Me.txtDB001005.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001005.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001005.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001005.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001005.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001005.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001005.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001005.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001005.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001005.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001005.Properties.MaxLength = 11
        Me.txtDB001005.Properties.NullText = "0"
        Me.txtDB001005.Properties.NullValuePrompt = "0"
        Me.txtDB001005.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001005.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001005.TabIndex = 9
        '
        'txtDB001004
        '
        Me.txtDB001004.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001004.Location = New System.Drawing.Point(476, 65)
        Me.txtDB001004.Name = "txtDB001004"
        Me.txtDB001004.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001004.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001004.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
    End Sub

End Class
