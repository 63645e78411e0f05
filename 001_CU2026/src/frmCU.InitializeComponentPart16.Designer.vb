Partial Class frmCU
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart16()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCU))
        Me.Label148.Text = "471 - Irpef da versare all’erario da parte del dipendente"
        Me.Label148.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label149.BackColor = System.Drawing.Color.Transparent
        Me.Label149.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label149.Location = New System.Drawing.Point(5, 154)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(177, 34)
        Me.Label149.TabIndex = 30
        Me.Label149.Text = "469 - Irpef da trattenere dal sostituto successivamente alle op. di cong."
        Me.Label149.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'GroupControl19
        '
        Me.GroupControl19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl19.Controls.Add(Me.txtDB001495)
        Me.GroupControl19.Controls.Add(Me.txtDB001494)
        Me.GroupControl19.Controls.Add(Me.txtDB001493)
        Me.GroupControl19.Controls.Add(Me.txtDB001492)
        Me.GroupControl19.Controls.Add(Me.txtDB001B89)
        Me.GroupControl19.Controls.Add(Me.txtDB001A89)
        Me.GroupControl19.Controls.Add(Me.cmbDB001486)
        Me.GroupControl19.Controls.Add(Me.cmbDB001484)
        Me.GroupControl19.Controls.Add(Me.txtDB001501)
        Me.GroupControl19.Controls.Add(Me.txtDB001500)
        Me.GroupControl19.Controls.Add(Me.txtDB001499)
        Me.GroupControl19.Controls.Add(Me.txtDB001498)
        Me.GroupControl19.Controls.Add(Me.txtDB001497)
        Me.GroupControl19.Controls.Add(Me.txtDB001496)
        Me.GroupControl19.Controls.Add(Me.txtDB001491)
        Me.GroupControl19.Controls.Add(Me.txtDB001490)
        Me.GroupControl19.Controls.Add(Me.txtDB001488)
        Me.GroupControl19.Controls.Add(Me.txtDB001487)
        Me.GroupControl19.Controls.Add(Me.txtDB001485)
        Me.GroupControl19.Controls.Add(Me.txtDB001483)
        Me.GroupControl19.Controls.Add(Me.txtDB001482)
        Me.GroupControl19.Controls.Add(Me.txtDB001481)
        Me.GroupControl19.Controls.Add(Me.Label381)
        Me.GroupControl19.Controls.Add(Me.Label380)
        Me.GroupControl19.Controls.Add(Me.Label339)
        Me.GroupControl19.Controls.Add(Me.Label442)
        Me.GroupControl19.Controls.Add(Me.Label441)
        Me.GroupControl19.Controls.Add(Me.Label440)
        Me.GroupControl19.Controls.Add(Me.Label439)
        Me.GroupControl19.Controls.Add(Me.Label438)
        Me.GroupControl19.Controls.Add(Me.Label437)
        Me.GroupControl19.Controls.Add(Me.Label436)
        Me.GroupControl19.Controls.Add(Me.Label435)
        Me.GroupControl19.Controls.Add(Me.Label434)
        Me.GroupControl19.Controls.Add(Me.Label433)
        Me.GroupControl19.Controls.Add(Me.Label432)
        Me.GroupControl19.Controls.Add(Me.Label166)
        Me.GroupControl19.Controls.Add(Me.Label165)
        Me.GroupControl19.Controls.Add(Me.Label164)
        Me.GroupControl19.Controls.Add(Me.Label160)
        Me.GroupControl19.Controls.Add(Me.Label161)
        Me.GroupControl19.Controls.Add(Me.Label162)
        Me.GroupControl19.Controls.Add(Me.Label163)
        Me.GroupControl19.Controls.Add(Me.Label156)
        Me.GroupControl19.Controls.Add(Me.Label157)
        Me.GroupControl19.Controls.Add(Me.Label158)
        Me.GroupControl19.Controls.Add(Me.Label159)
        Me.GroupControl19.Location = New System.Drawing.Point(5, 281)
        Me.GroupControl19.Name = "GroupControl19"
        Me.GroupControl19.Size = New System.Drawing.Size(1229, 234)
        Me.GroupControl19.TabIndex = 1
        Me.GroupControl19.Text = "REDDITI ASSOGGETTATI A RITENUTA A TITOLO DI IMPOSTA"
        '
        'txtDB001495
        '
        Me.txtDB001495.Location = New System.Drawing.Point(627, 130)
        Me.txtDB001495.Name = "txtDB001495"
        Me.txtDB001495.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001495.Properties.MaxLength = 16
        Me.txtDB001495.Size = New System.Drawing.Size(160, 20)
        Me.txtDB001495.TabIndex = 33
        '
        'txtDB001494
        '
        Me.txtDB001494.EditValue = ""
        Me.txtDB001494.Location = New System.Drawing.Point(506, 130)
        Me.txtDB001494.Name = "txtDB001494"
        Me.txtDB001494.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001494.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDB001494.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.SimpleMaskManager))
        Me.txtDB001494.Properties.MaskSettings.Set("mask", "00/00/0000")
        Me.txtDB001494.Properties.MaxLength = 10
        Me.txtDB001494.Size = New System.Drawing.Size(92, 20)
        Me.txtDB001494.TabIndex = 31
        '
        'txtDB001493
        '
        Me.txtDB001493.EditValue = ""
        Me.txtDB001493.Location = New System.Drawing.Point(394, 130)
        Me.txtDB001493.Name = "txtDB001493"
        Me.txtDB001493.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001493.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDB001493.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.SimpleMaskManager))
        Me.txtDB001493.Properties.MaskSettings.Set("mask", "00/00/0000")
        Me.txtDB001493.Properties.MaxLength = 10
        Me.txtDB001493.Size = New System.Drawing.Size(92, 20)
        Me.txtDB001493.TabIndex = 29
        '
        'txtDB001492
        '
        Me.txtDB001492.EditValue = "0"
        Me.txtDB001492.Location = New System.Drawing.Point(286, 130)
        Me.txtDB001492.Name = "txtDB001492"
        Me.txtDB001492.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001492.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDB001492.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001492.Properties.MaxLength = 6
        Me.txtDB001492.Properties.NullText = "0"
        Me.txtDB001492.Properties.NullValuePrompt = "0"
        Me.txtDB001492.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001492.Size = New System.Drawing.Size(41, 20)
        Me.txtDB001492.TabIndex = 27
        '
        'txtDB001B89
        '
        Me.txtDB001B89.EditValue = "0"
        Me.txtDB001B89.Location = New System.Drawing.Point(637, 91)
        Me.txtDB001B89.Name = "txtDB001B89"
        Me.txtDB001B89.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001B89.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDB001B89.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001B89.Properties.MaxLength = 3
        Me.txtDB001B89.Properties.NullText = "0"
        Me.txtDB001B89.Properties.NullValuePrompt = "0"
        Me.txtDB001B89.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001B89.Size = New System.Drawing.Size(41, 20)
        Me.txtDB001B89.TabIndex = 21
        '
        'txtDB001A89
        '
        Me.txtDB001A89.EditValue = "0"
        Me.txtDB001A89.Location = New System.Drawing.Point(590, 92)
        Me.txtDB001A89.Name = "txtDB001A89"
        Me.txtDB001A89.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001A89.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDB001A89.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001A89.Properties.MaxLength = 3
        Me.txtDB001A89.Properties.NullText = "0"
        Me.txtDB001A89.Properties.NullValuePrompt = "0"
        Me.txtDB001A89.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001A89.Size = New System.Drawing.Size(41, 20)
        Me.txtDB001A89.TabIndex = 19
        '
        'cmbDB001486
        '
        Me.cmbDB001486.Location = New System.Drawing.Point(231, 92)
        Me.cmbDB001486.Name = "cmbDB001486"
        Me.cmbDB001486.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbDB001486.Size = New System.Drawing.Size(61, 20)
        Me.cmbDB001486.TabIndex = 13
        '
        'cmbDB001484
        '
        Me.cmbDB001484.Location = New System.Drawing.Point(13, 92)
        Me.cmbDB001484.Name = "cmbDB001484"
        Me.cmbDB001484.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbDB001484.Size = New System.Drawing.Size(61, 20)
        Me.cmbDB001484.TabIndex = 9
        '
        'txtDB001501
        '
        Me.txtDB001501.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001501.Location = New System.Drawing.Point(702, 205)
        Me.txtDB001501.Name = "txtDB001501"
        Me.txtDB001501.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001501.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001501.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001501.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001501.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001501.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001501.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001501.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001501.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001501.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001501.Properties.MaxLength = 11
        Me.txtDB001501.Properties.NullText = "0"
        Me.txtDB001501.Properties.NullValuePrompt = "0"
        Me.txtDB001501.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001501.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001501.TabIndex = 46
        '
        'txtDB001500
        '
        Me.txtDB001500.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001500.Location = New System.Drawing.Point(562, 205)
        Me.txtDB001500.Name = "txtDB001500"
        Me.txtDB001500.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001500.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001500.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001500.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001500.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001500.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001500.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001500.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001500.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001500.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001500.Properties.MaxLength = 11
        Me.txtDB001500.Properties.NullText = "0"
        Me.txtDB001500.Properties.NullValuePrompt = "0"
        Me.txtDB001500.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001500.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001500.TabIndex = 44
        '
        'txtDB001499
        '
        Me.txtDB001499.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001499.Location = New System.Drawing.Point(417, 205)
        Me.txtDB001499.Name = "txtDB001499"
        Me.txtDB001499.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001499.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001499.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001499.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001499.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001499.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001499.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001499.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001499.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001499.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001499.Properties.MaxLength = 11
        Me.txtDB001499.Properties.NullText = "0"
        Me.txtDB001499.Properties.NullValuePrompt = "0"
        Me.txtDB001499.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001499.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001499.TabIndex = 42
        '
        'txtDB001498
        '
        Me.txtDB001498.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001498.Location = New System.Drawing.Point(278, 205)
        Me.txtDB001498.Name = "txtDB001498"
        Me.txtDB001498.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001498.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001498.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001498.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001498.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001498.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001498.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001498.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001498.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001498.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001498.Properties.MaxLength = 11
        Me.txtDB001498.Properties.NullText = "0"
        Me.txtDB001498.Properties.NullValuePrompt = "0"
        Me.txtDB001498.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001498.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001498.TabIndex = 40
        '
        'txtDB001497
        '
        Me.txtDB001497.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001497.Location = New System.Drawing.Point(139, 205)
        Me.txtDB001497.Name = "txtDB001497"
        Me.txtDB001497.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001497.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001497.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001497.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001497.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001497.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001497.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001497.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001497.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001497.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001497.Properties.MaxLength = 11
        Me.txtDB001497.Properties.NullText = "0"
        Me.txtDB001497.Properties.NullValuePrompt = "0"
        Me.txtDB001497.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001497.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001497.TabIndex = 38
        '
        'txtDB001496
        '
        Me.txtDB001496.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001496.Location = New System.Drawing.Point(8, 205)
        Me.txtDB001496.Name = "txtDB001496"
        Me.txtDB001496.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001496.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001496.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001496.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001496.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001496.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001496.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001496.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001496.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001496.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001496.Properties.MaxLength = 11
        Me.txtDB001496.Properties.NullText = "0"
        Me.txtDB001496.Properties.NullValuePrompt = "0"
        Me.txtDB001496.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001496.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001496.TabIndex = 36
        '
        'txtDB001491
        '
        Me.txtDB001491.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001491.Location = New System.Drawing.Point(117, 130)
        Me.txtDB001491.Name = "txtDB001491"
        Me.txtDB001491.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001491.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001491.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001491.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001491.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001491.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001491.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001491.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001491.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001491.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001491.Properties.MaxLength = 11
        Me.txtDB001491.Properties.NullText = "0"
        Me.txtDB001491.Properties.NullValuePrompt = "0"
        Me.txtDB001491.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001491.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001491.TabIndex = 25
        '
        'txtDB001490
        '
        Me.txtDB001490.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001490.Location = New System.Drawing.Point(13, 130)
        Me.txtDB001490.Name = "txtDB001490"
        Me.txtDB001490.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001490.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001490.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001490.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001490.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001490.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001490.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001490.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001490.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001490.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001490.Properties.MaxLength = 11
        Me.txtDB001490.Properties.NullText = "0"
        Me.txtDB001490.Properties.NullValuePrompt = "0"
        Me.txtDB001490.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001490.Size = New System.Drawing.Size(67, 20)
        Me.txtDB001490.TabIndex = 23
        '
        'txtDB001488
        '
        Me.txtDB001488.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001488.Location = New System.Drawing.Point(456, 92)
        Me.txtDB001488.Name = "txtDB001488"
        Me.txtDB001488.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001488.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001488.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001488.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001488.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001488.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001488.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001488.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001488.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001488.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001488.Properties.MaxLength = 11
        Me.txtDB001488.Properties.NullText = "0"
        Me.txtDB001488.Properties.NullValuePrompt = "0"
        Me.txtDB001488.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001488.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001488.TabIndex = 17
        '
        'txtDB001487
        '
        Me.txtDB001487.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001487.Location = New System.Drawing.Point(309, 92)
        Me.txtDB001487.Name = "txtDB001487"
        Me.txtDB001487.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001487.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001487.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001487.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001487.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001487.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001487.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001487.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001487.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001487.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001487.Properties.MaxLength = 11
        Me.txtDB001487.Properties.NullText = "0"
        Me.txtDB001487.Properties.NullValuePrompt = "0"
        Me.txtDB001487.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001487.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001487.TabIndex = 15
        '
        'txtDB001485
        '
        Me.txtDB001485.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001485.Location = New System.Drawing.Point(117, 92)
        Me.txtDB001485.Name = "txtDB001485"
        Me.txtDB001485.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001485.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001485.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001485.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001485.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001485.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001485.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001485.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001485.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001485.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001485.Properties.MaxLength = 11
        Me.txtDB001485.Properties.NullText = "0"
        Me.txtDB001485.Properties.NullValuePrompt = "0"
        Me.txtDB001485.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001485.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001485.TabIndex = 11
        '
        'txtDB001483
        '
        Me.txtDB001483.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001483.Location = New System.Drawing.Point(334, 52)
        Me.txtDB001483.Name = "txtDB001483"
        Me.txtDB001483.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001483.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001483.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001483.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001483.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001483.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001483.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001483.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001483.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001483.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001483.Properties.MaxLength = 11
        Me.txtDB001483.Properties.NullText = "0"
        Me.txtDB001483.Properties.NullValuePrompt = "0"
        Me.txtDB001483.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001483.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001483.TabIndex = 6
        '
        'txtDB001482
        '
        Me.txtDB001482.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001482.Location = New System.Drawing.Point(185, 52)
        Me.txtDB001482.Name = "txtDB001482"
        Me.txtDB001482.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001482.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001482.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001482.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001482.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001482.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001482.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001482.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001482.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001482.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001482.Properties.MaxLength = 11
        Me.txtDB001482.Properties.NullText = "0"
        Me.txtDB001482.Properties.NullValuePrompt = "0"
        Me.txtDB001482.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001482.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001482.TabIndex = 4
        '
        'txtDB001481
        '
        Me.txtDB001481.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001481.Location = New System.Drawing.Point(28, 52)
        Me.txtDB001481.Name = "txtDB001481"
        Me.txtDB001481.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001481.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001481.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001481.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001481.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001481.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001481.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001481.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001481.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001481.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001481.Properties.MaxLength = 11
        Me.txtDB001481.Properties.NullText = "0"
        Me.txtDB001481.Properties.NullValuePrompt = "0"
        Me.txtDB001481.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001481.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001481.TabIndex = 2
        '
        'Label381
        '
        Me.Label381.Location = New System.Drawing.Point(487, 113)
        Me.Label381.Name = "Label381"
        Me.Label381.Size = New System.Drawing.Size(136, 14)
        Me.Label381.TabIndex = 30
        Me.Label381.Text = "494 - Data di cessazione"
        Me.Label381.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label380
        '
        Me.Label380.Location = New System.Drawing.Point(374, 113)
        Me.Label380.Name = "Label380"
        Me.Label380.Size = New System.Drawing.Size(117, 14)
        Me.Label380.TabIndex = 28
        Me.Label380.Text = "493 - Data di Inizio"
        Me.Label380.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label339
        '
        Me.Label339.BackColor = System.Drawing.Color.Transparent
        Me.Label339.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label339.Location = New System.Drawing.Point(246, 113)
        Me.Label339.Name = "Label339"
        Me.Label339.Size = New System.Drawing.Size(117, 14)
        Me.Label339.TabIndex = 26
        Me.Label339.Text = "492 - Numero giorni"
        Me.Label339.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label442
        '
        Me.Label442.AutoSize = True
        Me.Label442.Location = New System.Drawing.Point(629, 114)
        Me.Label442.Name = "Label442"
        Me.Label442.Size = New System.Drawing.Size(162, 13)
        Me.Label442.TabIndex = 32
        Me.Label442.Text = "495 - Codice fiscale del sostituto"
        '
        'Label441
        '
        Me.Label441.BackColor = System.Drawing.Color.Transparent
        Me.Label441.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label441.Location = New System.Drawing.Point(98, 115)
        Me.Label441.Name = "Label441"
        Me.Label441.Size = New System.Drawing.Size(155, 14)
        Me.Label441.TabIndex = 24
        Me.Label441.Text = "491 - Anticipazioni reintegrate"
        Me.Label441.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label440
        '
        Me.Label440.BackColor = System.Drawing.Color.Transparent
        Me.Label440.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label440.Location = New System.Drawing.Point(5, 113)
        Me.Label440.Name = "Label440"
        Me.Label440.Size = New System.Drawing.Size(85, 14)
        Me.Label440.TabIndex = 22
        Me.Label440.Text = "490 - Aliquote"
        Me.Label440.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label439
        '
        Me.Label439.BackColor = System.Drawing.Color.Transparent
        Me.Label439.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label439.Location = New System.Drawing.Point(637, 75)
        Me.Label439.Name = "Label439"
        Me.Label439.Size = New System.Drawing.Size(41, 14)
        Me.Label439.TabIndex = 20
        Me.Label439.Text = "mesi"
        Me.Label439.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label438
        '
        Me.Label438.BackColor = System.Drawing.Color.Transparent
        Me.Label438.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label438.Location = New System.Drawing.Point(590, 75)
        Me.Label438.Name = "Label438"
        Me.Label438.Size = New System.Drawing.Size(41, 14)
        Me.Label438.TabIndex = 18
        Me.Label438.Text = "anni"
        Me.Label438.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label437
        '
        Me.Label437.BackColor = System.Drawing.Color.Transparent
        Me.Label437.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label437.Location = New System.Drawing.Point(587, 39)
        Me.Label437.Name = "Label437"
        Me.Label437.Size = New System.Drawing.Size(91, 36)
        Me.Label437.TabIndex = 7
        Me.Label437.Text = "489 - Periodo di partecipazione"
        Me.Label437.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label436
        '
        Me.Label436.BackColor = System.Drawing.Color.Transparent
        Me.Label436.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label436.Location = New System.Drawing.Point(438, 75)
        Me.Label436.Name = "Label436"
        Me.Label436.Size = New System.Drawing.Size(146, 14)
        Me.Label436.TabIndex = 16
        Me.Label436.Text = "488 - Ritenute Irpef sospese"
        Me.Label436.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label435
        '
        Me.Label435.BackColor = System.Drawing.Color.Transparent
        Me.Label435.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label435.Location = New System.Drawing.Point(283, 75)
        Me.Label435.Name = "Label435"
        Me.Label435.Size = New System.Drawing.Size(146, 14)
        Me.Label435.TabIndex = 14
        Me.Label435.Text = "487 - Ritenute Irpef"
        Me.Label435.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label434
        '
        Me.Label434.BackColor = System.Drawing.Color.Transparent
        Me.Label434.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label434.Location = New System.Drawing.Point(223, 75)
        Me.Label434.Name = "Label434"
        Me.Label434.Size = New System.Drawing.Size(66, 14)
        Me.Label434.TabIndex = 12
        Me.Label434.Text = "486 - Titolo"
        Me.Label434.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label433
        '
        Me.Label433.BackColor = System.Drawing.Color.Transparent
        Me.Label433.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label433.Location = New System.Drawing.Point(96, 75)
        Me.Label433.Name = "Label433"
        Me.Label433.Size = New System.Drawing.Size(127, 14)
        Me.Label433.TabIndex = 10
        Me.Label433.Text = "485 - Redditi"
        Me.Label433.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label432
        '
        Me.Label432.BackColor = System.Drawing.Color.Transparent
        Me.Label432.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label432.Location = New System.Drawing.Point(10, 75)
        Me.Label432.Name = "Label432"
        Me.Label432.Size = New System.Drawing.Size(80, 14)
        Me.Label432.TabIndex = 8
        Me.Label432.Text = "484 - Causale"
        Me.Label432.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label166
        '
        Me.Label166.BackColor = System.Drawing.Color.Transparent
        Me.Label166.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label166.Location = New System.Drawing.Point(686, 166)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(145, 36)
        Me.Label166.TabIndex = 45
        Me.Label166.Text = "501 - Totale addizionale regionale dell’irpef sospesa"
        Me.Label166.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label165
        '
        Me.Label165.BackColor = System.Drawing.Color.Transparent
        Me.Label165.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label165.Location = New System.Drawing.Point(541, 166)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(149, 36)
        Me.Label165.TabIndex = 43
        Me.Label165.Text = "500 - Totale ritenute irpef sospese"
        Me.Label165.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label164
        '
        Me.Label164.BackColor = System.Drawing.Color.Transparent
        Me.Label164.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label164.Location = New System.Drawing.Point(406, 166)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(124, 36)
        Me.Label164.TabIndex = 41
        Me.Label164.Text = "499 - Addizionale regionale all’Irpef"
        Me.Label164.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label160
        '
        Me.Label160.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label160.Location = New System.Drawing.Point(5, 153)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(797, 13)
        Me.Label160.TabIndex = 34
        Me.Label160.Text = resources.GetString("Label160.Text")
        Me.Label160.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label161
        '
        Me.Label161.BackColor = System.Drawing.Color.Transparent
        Me.Label161.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label161.Location = New System.Drawing.Point(277, 166)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(100, 36)
        Me.Label161.TabIndex = 39
        Me.Label161.Text = "498 - Ritenute Irpef"
        Me.Label161.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label162
        '
        Me.Label162.BackColor = System.Drawing.Color.Transparent
        Me.Label162.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label162.Location = New System.Drawing.Point(145, 166)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(109, 36)
        Me.Label162.TabIndex = 37
        Me.Label162.Text = "497 - Quota imponibile"
        Me.Label162.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label163
        '
        Me.Label163.BackColor = System.Drawing.Color.Transparent
        Me.Label163.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label163.Location = New System.Drawing.Point(8, 166)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(100, 36)
        Me.Label163.TabIndex = 35
        Me.Label163.Text = "496 - Quota esente"
        Me.Label163.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label156
        '
        Me.Label156.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label156.Location = New System.Drawing.Point(5, 23)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(462, 13)
        Me.Label156.TabIndex = 0
        Me.Label156.Text = "                  REDDITI ASSOGGETTATI A RITENUTA A TITOLO DI IMPOSTA                  "
        Me.Label156.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label157
        '
        Me.Label157.BackColor = System.Drawing.Color.Transparent
        Me.Label157.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label157.Location = New System.Drawing.Point(315, 36)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(152, 14)
        Me.Label157.TabIndex = 5
        Me.Label157.Text = "483 - Tot rit. Irpef sospese"
        Me.Label157.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label158
        '
        Me.Label158.BackColor = System.Drawing.Color.Transparent
        Me.Label158.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label158.Location = New System.Drawing.Point(160, 36)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(152, 14)
        Me.Label158.TabIndex = 3
        Me.Label158.Text = "482 - Totale ritenute Irpef"
        Me.Label158.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label159
        '
        Me.Label159.BackColor = System.Drawing.Color.Transparent
        Me.Label159.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label159.Location = New System.Drawing.Point(5, 36)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(152, 14)
    End Sub


End Class
