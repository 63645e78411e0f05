Partial Class frmCU
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart39()
        txtAU001057.Location = New System.Drawing.Point(195, 99)
        txtAU001057.Name = "txtAU001057"
        txtAU001057.Properties.Appearance.Options.UseTextOptions = True
        txtAU001057.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtAU001057.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtAU001057.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtAU001057.Properties.MaskSettings.Set("mask", "n")
        txtAU001057.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtAU001057.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtAU001057.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtAU001057.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        txtAU001057.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtAU001057.Properties.MaxLength = 11
        txtAU001057.Properties.NullText = "0"
        txtAU001057.Properties.NullValuePrompt = "0"
        txtAU001057.Properties.UseMaskAsDisplayFormat = True
        txtAU001057.Size = New System.Drawing.Size(140, 20)
        txtAU001057.TabIndex = 11
        txtAU001056.EditValue = New Decimal(0)
        txtAU001056.Location = New System.Drawing.Point(10, 99)
        txtAU001056.Name = "txtAU001056"
        txtAU001056.Properties.Appearance.Options.UseTextOptions = True
        txtAU001056.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtAU001056.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtAU001056.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtAU001056.Properties.MaskSettings.Set("mask", "n")
        txtAU001056.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtAU001056.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtAU001056.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtAU001056.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        txtAU001056.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtAU001056.Properties.MaxLength = 11
        txtAU001056.Properties.NullText = "0"
        txtAU001056.Properties.NullValuePrompt = "0"
        txtAU001056.Properties.UseMaskAsDisplayFormat = True
        txtAU001056.Size = New System.Drawing.Size(140, 20)
        txtAU001056.TabIndex = 10
        txtAU001055.EditValue = New Decimal(0)
        txtAU001055.Location = New System.Drawing.Point(558, 41)
        txtAU001055.Name = "txtAU001055"
        txtAU001055.Properties.Appearance.Options.UseTextOptions = True
        txtAU001055.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtAU001055.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtAU001055.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtAU001055.Properties.MaskSettings.Set("mask", "n")
        txtAU001055.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtAU001055.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtAU001055.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtAU001055.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        txtAU001055.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtAU001055.Properties.MaxLength = 11
        txtAU001055.Properties.NullText = "0"
        txtAU001055.Properties.NullValuePrompt = "0"
        txtAU001055.Properties.UseMaskAsDisplayFormat = True
        txtAU001055.Size = New System.Drawing.Size(140, 20)
        txtAU001055.TabIndex = 7
        txtAU001054.EditValue = New Decimal(0)
        txtAU001054.Location = New System.Drawing.Point(380, 41)
        txtAU001054.Name = "txtAU001054"
        txtAU001054.Properties.Appearance.Options.UseTextOptions = True
        txtAU001054.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtAU001054.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtAU001054.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtAU001054.Properties.MaskSettings.Set("mask", "n")
        txtAU001054.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtAU001054.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtAU001054.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtAU001054.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        txtAU001054.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtAU001054.Properties.MaxLength = 11
        txtAU001054.Properties.NullText = "0"
        txtAU001054.Properties.NullValuePrompt = "0"
        txtAU001054.Properties.UseMaskAsDisplayFormat = True
        txtAU001054.Size = New System.Drawing.Size(140, 20)
        txtAU001054.TabIndex = 5
        txtAU001053.EditValue = New Decimal(0)
        txtAU001053.Location = New System.Drawing.Point(195, 41)
        txtAU001053.Name = "txtAU001053"
        txtAU001053.Properties.Appearance.Options.UseTextOptions = True
        txtAU001053.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtAU001053.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtAU001053.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtAU001053.Properties.MaskSettings.Set("mask", "n")
        txtAU001053.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtAU001053.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtAU001053.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtAU001053.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        txtAU001053.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtAU001053.Properties.MaxLength = 11
        txtAU001053.Properties.NullText = "0"
        txtAU001053.Properties.NullValuePrompt = "0"
        txtAU001053.Properties.UseMaskAsDisplayFormat = True
        txtAU001053.Size = New System.Drawing.Size(140, 20)
        txtAU001053.TabIndex = 3
        txtAU001052.Location = New System.Drawing.Point(10, 39)
        txtAU001052.Name = "txtAU001052"
        txtAU001052.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtAU001052.Properties.MaxLength = 16
        txtAU001052.Size = New System.Drawing.Size(160, 20)
        txtAU001052.TabIndex = 1
        '
        'Label288
        '
        Label288.BackColor = System.Drawing.Color.Transparent
        Label288.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label288.Location = New System.Drawing.Point(358, 122)
        Label288.Name = "Label288"
        Label288.Size = New System.Drawing.Size(174, 30)
        Label288.TabIndex = 20
        Label288.Text = "62 - Addizionale comunale sospesa"
        Label288.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label287
        '
        Label287.BackColor = System.Drawing.Color.Transparent
        Label287.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label287.Location = New System.Drawing.Point(180, 122)
        Label287.Name = "Label287"
        Label287.Size = New System.Drawing.Size(174, 30)
        Label287.TabIndex = 18
        Label287.Text = "61 - Addizionale comunale a titolo d’imposta"
        Label287.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label286
        '
        Label286.BackColor = System.Drawing.Color.Transparent
        Label286.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label286.Location = New System.Drawing.Point(4, 122)
        Label286.Name = "Label286"
        Label286.Size = New System.Drawing.Size(174, 28)
        Label286.TabIndex = 16
        Label286.Text = "60 - Addizionale comunale a titolo d’acconto"
        Label286.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label285
        '
        Label285.BackColor = System.Drawing.Color.Transparent
        Label285.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label285.Location = New System.Drawing.Point(4, 78)
        Label285.Name = "Label285"
        Label285.Size = New System.Drawing.Size(174, 18)
        Label285.TabIndex = 9
        Label285.Text = "56 - Ritenute sospese"
        Label285.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label284
        '
        Label284.BackColor = System.Drawing.Color.Transparent
        Label284.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label284.Location = New System.Drawing.Point(538, 62)
        Label284.Name = "Label284"
        Label284.Size = New System.Drawing.Size(174, 34)
        Label284.TabIndex = 14
        Label284.Text = "59 - Addizionale Regionale sospesa"
        Label284.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label283
        '
        Label283.BackColor = System.Drawing.Color.Transparent
        Label283.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label283.Location = New System.Drawing.Point(364, 62)
        Label283.Name = "Label283"
        Label283.Size = New System.Drawing.Size(174, 34)
        Label283.TabIndex = 12
        Label283.Text = "58 - Addizionale Regionale a titolo d’imposta"
        Label283.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label282
        '
        Label282.BackColor = System.Drawing.Color.Transparent
        Label282.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label282.Location = New System.Drawing.Point(184, 62)
        Label282.Name = "Label282"
        Label282.Size = New System.Drawing.Size(174, 34)
        Label282.TabIndex = 8
        Label282.Text = "57 - Addizionale Regionale a titolo d’acconto"
        Label282.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label281
        '
        Label281.BackColor = System.Drawing.Color.Transparent
        Label281.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label281.Location = New System.Drawing.Point(534, 20)
        Label281.Name = "Label281"
        Label281.Size = New System.Drawing.Size(174, 18)
        Label281.TabIndex = 6
        Label281.Text = "55 - Ritenute a titolo d’imposta"
        Label281.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label280
        '
        Label280.BackColor = System.Drawing.Color.Transparent
        Label280.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label280.Location = New System.Drawing.Point(357, 20)
        Label280.Name = "Label280"
        Label280.Size = New System.Drawing.Size(174, 18)
        Label280.TabIndex = 4
        Label280.Text = "54 - Ritenute a titolo d’acconto"
        Label280.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label279
        '
        Label279.BackColor = System.Drawing.Color.Transparent
        Label279.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label279.Location = New System.Drawing.Point(180, 20)
        Label279.Name = "Label279"
        Label279.Size = New System.Drawing.Size(174, 18)
        Label279.TabIndex = 2
        Label279.Text = "53 - Imponibile"
        Label279.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label278
        '
        Label278.AutoSize = True
        Label278.Location = New System.Drawing.Point(7, 23)
        Label278.Name = "Label278"
        Label278.Size = New System.Drawing.Size(96, 13)
        Label278.TabIndex = 0
        Label278.Text = "52 - Codice Fiscale"
        '
        'GroupControl56
        '
        GroupControl56.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        GroupControl56.Controls.Add(txtAU001042)
        GroupControl56.Controls.Add(txtAU001041)
        GroupControl56.Controls.Add(Label276)
        GroupControl56.Controls.Add(Label277)
        GroupControl56.Location = New System.Drawing.Point(3, 220)
        GroupControl56.Name = "GroupControl56"
        GroupControl56.Size = New System.Drawing.Size(1238, 81)
        GroupControl56.TabIndex = 1
        GroupControl56.Text = "FALLIMENTO E LIQUIDAZIONE COATTA AMMINISTRATIVA"
        '
        'txtAU001042
        '
        txtAU001042.EditValue = New Decimal(0)
        txtAU001042.Location = New System.Drawing.Point(195, 54)
        txtAU001042.Name = "txtAU001042"
        txtAU001042.Properties.Appearance.Options.UseTextOptions = True
        txtAU001042.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtAU001042.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtAU001042.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtAU001042.Properties.MaskSettings.Set("mask", "n")
        txtAU001042.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtAU001042.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtAU001042.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtAU001042.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        txtAU001042.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtAU001042.Properties.MaxLength = 11
        txtAU001042.Properties.NullText = "0"
        txtAU001042.Properties.NullValuePrompt = "0"
        txtAU001042.Properties.UseMaskAsDisplayFormat = True
        txtAU001042.Size = New System.Drawing.Size(140, 20)
        txtAU001042.TabIndex = 3
        txtAU001041.EditValue = New Decimal(0)
        txtAU001041.Location = New System.Drawing.Point(10, 54)
        txtAU001041.Name = "txtAU001041"
        txtAU001041.Properties.Appearance.Options.UseTextOptions = True
        txtAU001041.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtAU001041.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtAU001041.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtAU001041.Properties.MaskSettings.Set("mask", "n")
        txtAU001041.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtAU001041.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtAU001041.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtAU001041.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        txtAU001041.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtAU001041.Properties.MaxLength = 11
        txtAU001041.Properties.NullText = "0"
        txtAU001041.Properties.NullValuePrompt = "0"
        txtAU001041.Properties.UseMaskAsDisplayFormat = True
        txtAU001041.Size = New System.Drawing.Size(140, 20)
        txtAU001041.TabIndex = 1
        '
        'Label276
        '
        Label276.BackColor = System.Drawing.Color.Transparent
        Label276.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label276.Location = New System.Drawing.Point(184, 23)
        Label276.Name = "Label276"
        Label276.Size = New System.Drawing.Size(174, 28)
        Label276.TabIndex = 2
        Label276.Text = "42 - Somme corrisposte dal curatore/commissario"
        Label276.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label277
        '
        Label277.BackColor = System.Drawing.Color.Transparent
        Label277.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label277.Location = New System.Drawing.Point(7, 23)
        Label277.Name = "Label277"
        Label277.Size = New System.Drawing.Size(174, 28)
        Label277.TabIndex = 0
        Label277.Text = "41 - Somme corrisposte prima della data di fallimento"
        Label277.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'GroupControl53
        '
        GroupControl53.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        GroupControl53.Controls.Add(txtAU001040)
        GroupControl53.Controls.Add(Label914)
        GroupControl53.Controls.Add(cmbAU001031)
        GroupControl53.Controls.Add(Label87)
        GroupControl53.Controls.Add(chkAU001036)
        GroupControl53.Controls.Add(txtAU001035)
        GroupControl53.Controls.Add(txtAU001034)
        GroupControl53.Controls.Add(txtAU001039)
        GroupControl53.Controls.Add(txtAU001038)
        GroupControl53.Controls.Add(txtAU001037)
        GroupControl53.Controls.Add(cmbAU001033)
        GroupControl53.Controls.Add(txtAU001032)
        GroupControl53.Controls.Add(txtAU001030)
        GroupControl53.Controls.Add(txtAU001029)
        GroupControl53.Controls.Add(Label275)
        GroupControl53.Controls.Add(Label274)
        GroupControl53.Controls.Add(Label272)
        GroupControl53.Controls.Add(Label273)
        GroupControl53.Controls.Add(Label271)
        GroupControl53.Controls.Add(Label270)
        GroupControl53.Controls.Add(Label269)
        GroupControl53.Controls.Add(Label85)
        GroupControl53.Controls.Add(Label268)
        GroupControl53.Location = New System.Drawing.Point(3, 3)
        GroupControl53.Name = "GroupControl53"
        GroupControl53.Size = New System.Drawing.Size(1238, 211)
        GroupControl53.TabIndex = 0
        GroupControl53.Text = "DATI PREVIDENZIALI"
        '
        'txtAU001040
        '
        txtAU001040.EditValue = New Decimal(0)
        txtAU001040.Location = New System.Drawing.Point(558, 179)
        txtAU001040.Name = "txtAU001040"
        txtAU001040.Properties.Appearance.Options.UseTextOptions = True
        txtAU001040.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtAU001040.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtAU001040.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtAU001040.Properties.MaskSettings.Set("mask", "n")
        txtAU001040.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtAU001040.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtAU001040.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtAU001040.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        txtAU001040.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtAU001040.Properties.MaxLength = 11
        txtAU001040.Properties.NullText = "0"
        txtAU001040.Properties.NullValuePrompt = "0"
        txtAU001040.Properties.UseMaskAsDisplayFormat = True
        txtAU001040.Size = New System.Drawing.Size(140, 20)
        txtAU001040.TabIndex = 22
        '
        'Label914
        '
        Label914.BackColor = System.Drawing.Color.Transparent
        Label914.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label914.Location = New System.Drawing.Point(542, 158)
        Label914.Name = "Label914"
        Label914.Size = New System.Drawing.Size(174, 18)
        Label914.TabIndex = 21
        Label914.Text = "40 - Importo franchigia utilizzata"
        Label914.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'cmbAU001031
        '
        cmbAU001031.Location = New System.Drawing.Point(402, 39)
        cmbAU001031.Name = "cmbAU001031"
        cmbAU001031.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        cmbAU001031.Size = New System.Drawing.Size(412, 20)
        cmbAU001031.TabIndex = 20
        '
        'Label87
        '
        Label87.AutoSize = True
        Label87.Location = New System.Drawing.Point(399, 23)
        Label87.Name = "Label87"
        Label87.Size = New System.Drawing.Size(94, 13)
        Label87.TabIndex = 19
        Label87.Text = "31 - Tipo rapporto"
        '
        'chkAU001036
        '
        chkAU001036.Location = New System.Drawing.Point(373, 135)
        chkAU001036.Name = "chkAU001036"
        chkAU001036.Properties.Caption = "36 - Altri contributi"
        chkAU001036.Size = New System.Drawing.Size(109, 20)
        chkAU001036.TabIndex = 12
        '
        'txtAU001035
        '
        txtAU001035.EditValue = New Decimal(0)
        txtAU001035.Location = New System.Drawing.Point(195, 135)
        txtAU001035.Name = "txtAU001035"
        txtAU001035.Properties.Appearance.Options.UseTextOptions = True
        txtAU001035.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtAU001035.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtAU001035.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtAU001035.Properties.MaskSettings.Set("mask", "n")
        txtAU001035.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtAU001035.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtAU001035.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtAU001035.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        txtAU001035.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtAU001035.Properties.MaxLength = 11
        txtAU001035.Properties.NullText = "0"
        txtAU001035.Properties.NullValuePrompt = "0"
        txtAU001035.Properties.UseMaskAsDisplayFormat = True
        txtAU001035.Size = New System.Drawing.Size(140, 20)
        txtAU001035.TabIndex = 11
        '
        'txtAU001034
        '
        txtAU001034.EditValue = New Decimal(0)
        txtAU001034.Location = New System.Drawing.Point(10, 135)
        txtAU001034.Name = "txtAU001034"
        txtAU001034.Properties.Appearance.Options.UseTextOptions = True
        txtAU001034.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtAU001034.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtAU001034.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtAU001034.Properties.MaskSettings.Set("mask", "n")
        txtAU001034.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtAU001034.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtAU001034.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtAU001034.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        txtAU001034.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtAU001034.Properties.MaxLength = 11
        txtAU001034.Properties.NullText = "0"
        txtAU001034.Properties.NullValuePrompt = "0"
        txtAU001034.Properties.UseMaskAsDisplayFormat = True
        txtAU001034.Size = New System.Drawing.Size(140, 20)
        txtAU001034.TabIndex = 9
        '
        'txtAU001039
        '
        txtAU001039.EditValue = New Decimal(0)
        txtAU001039.Location = New System.Drawing.Point(373, 179)
        txtAU001039.Name = "txtAU001039"
        txtAU001039.Properties.Appearance.Options.UseTextOptions = True
        txtAU001039.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtAU001039.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtAU001039.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtAU001039.Properties.MaskSettings.Set("mask", "n")
        txtAU001039.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtAU001039.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtAU001039.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtAU001039.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        txtAU001039.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtAU001039.Properties.MaxLength = 11
        txtAU001039.Properties.NullText = "0"
        txtAU001039.Properties.NullValuePrompt = "0"
        txtAU001039.Properties.UseMaskAsDisplayFormat = True
        txtAU001039.Size = New System.Drawing.Size(140, 20)
        txtAU001039.TabIndex = 18
        '
        'txtAU001038
        '
        txtAU001038.EditValue = New Decimal(0)
        txtAU001038.Location = New System.Drawing.Point(195, 179)
        txtAU001038.Name = "txtAU001038"
        txtAU001038.Properties.Appearance.Options.UseTextOptions = True
        txtAU001038.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtAU001038.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtAU001038.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtAU001038.Properties.MaskSettings.Set("mask", "n")
        txtAU001038.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtAU001038.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtAU001038.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtAU001038.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        txtAU001038.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtAU001038.Properties.MaxLength = 11
        txtAU001038.Properties.NullText = "0"
        txtAU001038.Properties.NullValuePrompt = "0"
        txtAU001038.Properties.UseMaskAsDisplayFormat = True
        txtAU001038.Size = New System.Drawing.Size(140, 20)
        txtAU001038.TabIndex = 16
        '
        'txtAU001037
        '
        txtAU001037.EditValue = New Decimal(0)
        txtAU001037.Location = New System.Drawing.Point(10, 179)
        txtAU001037.Name = "txtAU001037"
        txtAU001037.Properties.Appearance.Options.UseTextOptions = True
        txtAU001037.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtAU001037.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtAU001037.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtAU001037.Properties.MaskSettings.Set("mask", "n")
        txtAU001037.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtAU001037.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtAU001037.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtAU001037.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        txtAU001037.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtAU001037.Properties.MaxLength = 11
        txtAU001037.Properties.NullText = "0"
        txtAU001037.Properties.NullValuePrompt = "0"
        txtAU001037.Properties.UseMaskAsDisplayFormat = True
        txtAU001037.Size = New System.Drawing.Size(140, 20)
        txtAU001037.TabIndex = 14
        '
        'cmbAU001033
        '
        cmbAU001033.Location = New System.Drawing.Point(176, 78)
        cmbAU001033.Name = "cmbAU001033"
        cmbAU001033.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        cmbAU001033.Size = New System.Drawing.Size(412, 20)
        cmbAU001033.TabIndex = 7
        '
        'txtAU001032
        '
        txtAU001032.Location = New System.Drawing.Point(10, 77)
        txtAU001032.Name = "txtAU001032"
        txtAU001032.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtAU001032.Properties.MaxLength = 16
        txtAU001032.Size = New System.Drawing.Size(160, 20)
        txtAU001032.TabIndex = 5
        '
        'txtAU001030
        '
        txtAU001030.Location = New System.Drawing.Point(203, 39)
        txtAU001030.Name = "txtAU001030"
        txtAU001030.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtAU001030.Properties.MaxLength = 16
        txtAU001030.Size = New System.Drawing.Size(160, 20)
        txtAU001030.TabIndex = 3
        '
        'txtAU001029
        '
        txtAU001029.Location = New System.Drawing.Point(10, 39)
        txtAU001029.Name = "txtAU001029"
        txtAU001029.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtAU001029.Properties.MaxLength = 16
        txtAU001029.Size = New System.Drawing.Size(160, 20)
        txtAU001029.TabIndex = 1
        '
        'Label275
        '
        Label275.BackColor = System.Drawing.Color.Transparent
        Label275.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label275.Location = New System.Drawing.Point(357, 158)
        Label275.Name = "Label275"
        Label275.Size = New System.Drawing.Size(174, 18)
        Label275.TabIndex = 17
        Label275.Text = "39 - Contributi versati"
        Label275.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label274
        '
        Label274.BackColor = System.Drawing.Color.Transparent
        Label274.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label274.Location = New System.Drawing.Point(180, 158)
        Label274.Name = "Label274"
        Label274.Size = New System.Drawing.Size(174, 18)
        Label274.TabIndex = 15
        Label274.Text = "38 - Contributi dovuti"
        Label274.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label272
        '
        Label272.BackColor = System.Drawing.Color.Transparent
        Label272.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label272.Location = New System.Drawing.Point(184, 100)
        Label272.Name = "Label272"
        Label272.Size = New System.Drawing.Size(174, 32)
        Label272.TabIndex = 10
        Label272.Text = "35 - Contributi previdenziali a carico del percipiente"
        Label272.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label273
        '
        Label273.BackColor = System.Drawing.Color.Transparent
        Label273.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label273.Location = New System.Drawing.Point(3, 158)
        Label273.Name = "Label273"
        Label273.Size = New System.Drawing.Size(174, 18)
        Label273.TabIndex = 13
        Label273.Text = "37 - Importo altri contributi"
        Label273.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label271
        '
        Label271.BackColor = System.Drawing.Color.Transparent
        Label271.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label271.Location = New System.Drawing.Point(7, 100)
        Label271.Name = "Label271"
        Label271.Size = New System.Drawing.Size(174, 32)
        Label271.TabIndex = 8
        Label271.Text = "34 - Contributi previdenziali a carico del soggetto erogante"
        Label271.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label270
        '
        Label270.AutoSize = True
        Label270.Location = New System.Drawing.Point(173, 62)
        Label270.Name = "Label270"
        Label270.Size = New System.Drawing.Size(76, 13)
        Label270.TabIndex = 6
        Label270.Text = "33 - Categoria"
        '
        'Label269
        '
        Label269.AutoSize = True
        Label269.Location = New System.Drawing.Point(7, 62)
        Label269.Name = "Label269"
        Label269.Size = New System.Drawing.Size(101, 13)
        Label269.TabIndex = 4
        Label269.Text = "32 - Codice azienda"
        '
        'Label85
        '
        Label85.AutoSize = True
        Label85.Location = New System.Drawing.Point(7, 23)
        Label85.Name = "Label85"
        Label85.Size = New System.Drawing.Size(187, 13)
        Label85.TabIndex = 0
        Label85.Text = "29 - Codice Fiscale Ente previdenziale"
        '
        'Label268
        '
        Label268.AutoSize = True
        Label268.Location = New System.Drawing.Point(200, 23)
        Label268.Name = "Label268"
        Label268.Size = New System.Drawing.Size(192, 13)
        Label268.TabIndex = 2
        Label268.Text = "30 - Denominazione Ente previdenziale"
        '
        'UiTabPageH3
        '
        UiTabPageH3.Controls.Add(GroupControl59)
        UiTabPageH3.Controls.Add(GroupControl58)
        UiTabPageH3.Controls.Add(GroupControl54)
        UiTabPageH3.Name = "UiTabPageH3"
        UiTabPageH3.Size = New System.Drawing.Size(1244, 567)
        UiTabPageH3.Text = "Altri dati"
        '
        'GroupControl59
        '
        GroupControl59.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        GroupControl59.Controls.Add(GroupControl60)
        GroupControl59.Controls.Add(txtAU001104)
        GroupControl59.Controls.Add(txtAU001103)
        GroupControl59.Controls.Add(txtAU001102)
        GroupControl59.Controls.Add(txtAU001101)
        GroupControl59.Controls.Add(Label84)
        GroupControl59.Controls.Add(Label294)
        GroupControl59.Controls.Add(Label293)
        GroupControl59.Controls.Add(Label292)
        GroupControl59.Location = New System.Drawing.Point(3, 90)
        GroupControl59.Name = "GroupControl59"
        GroupControl59.Size = New System.Drawing.Size(1238, 143)
        GroupControl59.TabIndex = 1
        GroupControl59.Text = "Somme liquidate a seguito di pignoramento presso terzi"
        '
        'GroupControl60
        '
        GroupControl60.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        GroupControl60.Controls.Add(txtAU001108)
        GroupControl60.Controls.Add(txtAU001107)
        GroupControl60.Controls.Add(txtAU001106)
        GroupControl60.Controls.Add(txtAU001105)
        GroupControl60.Controls.Add(Label517)
        GroupControl60.Controls.Add(Label295)
        GroupControl60.Controls.Add(Label296)
        GroupControl60.Controls.Add(Label297)
        GroupControl60.Location = New System.Drawing.Point(7, 68)
        GroupControl60.Name = "GroupControl60"
        GroupControl60.Size = New System.Drawing.Size(1224, 68)
        GroupControl60.TabIndex = 8
        GroupControl60.Text = "Riservata al soggetto erogatore delle somme"
        '
        'txtAU001108
        '
        txtAU001108.EditValue = New Decimal(0)
        txtAU001108.Location = New System.Drawing.Point(591, 44)
        txtAU001108.Name = "txtAU001108"
        txtAU001108.Properties.Appearance.Options.UseTextOptions = True
        txtAU001108.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtAU001108.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtAU001108.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtAU001108.Properties.MaskSettings.Set("mask", "n")
        txtAU001108.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtAU001108.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtAU001108.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtAU001108.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        txtAU001108.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtAU001108.Properties.MaxLength = 11
        txtAU001108.Properties.NullText = "0"
        txtAU001108.Properties.NullValuePrompt = "0"
        txtAU001108.Properties.UseMaskAsDisplayFormat = True
        txtAU001108.Size = New System.Drawing.Size(140, 20)
        txtAU001108.TabIndex = 7
        txtAU001107.EditValue = New Decimal(0)
        txtAU001107.Location = New System.Drawing.Point(408, 44)
        txtAU001107.Name = "txtAU001107"
        txtAU001107.Properties.Appearance.Options.UseTextOptions = True
        txtAU001107.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtAU001107.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtAU001107.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtAU001107.Properties.MaskSettings.Set("mask", "n")
        txtAU001107.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtAU001107.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtAU001107.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtAU001107.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        txtAU001107.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtAU001107.Properties.MaxLength = 11
        txtAU001107.Properties.NullText = "0"
        txtAU001107.Properties.NullValuePrompt = "0"
        txtAU001107.Properties.UseMaskAsDisplayFormat = True
        txtAU001107.Size = New System.Drawing.Size(140, 20)
        txtAU001107.TabIndex = 5
        txtAU001106.EditValue = New Decimal(0)
        txtAU001106.Location = New System.Drawing.Point(225, 44)
        txtAU001106.Name = "txtAU001106"
        txtAU001106.Properties.Appearance.Options.UseTextOptions = True
        txtAU001106.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtAU001106.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtAU001106.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtAU001106.Properties.MaskSettings.Set("mask", "n")
    End Sub
End Class
