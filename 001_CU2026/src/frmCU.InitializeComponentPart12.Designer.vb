Partial Class frmCU
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart12()
        txtDB001381.Properties.NullValuePrompt = "0"
        txtDB001381.Properties.UseMaskAsDisplayFormat = True
        txtDB001381.Size = New System.Drawing.Size(150, 20)
        txtDB001381.TabIndex = 42
        txtDB001380.EditValue = New Decimal(CType({0, 0, 0, 0}, Integer()))
        txtDB001380.Location = New System.Drawing.Point(632, 196)
        txtDB001380.Name = "txtDB001380"
        txtDB001380.Properties.Appearance.Options.UseTextOptions = True
        txtDB001380.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDB001380.Properties.CharacterCasing = CharacterCasing.Upper
        txtDB001380.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDB001380.Properties.MaskSettings.Set("mask", "n")
        txtDB001380.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDB001380.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDB001380.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDB001380.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        txtDB001380.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDB001380.Properties.MaxLength = 11
        txtDB001380.Properties.NullText = "0"
        txtDB001380.Properties.NullValuePrompt = "0"
        txtDB001380.Properties.UseMaskAsDisplayFormat = True
        txtDB001380.Size = New System.Drawing.Size(150, 20)
        txtDB001380.TabIndex = 39
        txtDB001379.EditValue = New Decimal(CType({0, 0, 0, 0}, Integer()))
        txtDB001379.Location = New System.Drawing.Point(475, 196)
        txtDB001379.Name = "txtDB001379"
        txtDB001379.Properties.Appearance.Options.UseTextOptions = True
        txtDB001379.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDB001379.Properties.CharacterCasing = CharacterCasing.Upper
        txtDB001379.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDB001379.Properties.MaskSettings.Set("mask", "n")
        txtDB001379.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDB001379.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDB001379.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDB001379.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        txtDB001379.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDB001379.Properties.MaxLength = 11
        txtDB001379.Properties.NullText = "0"
        txtDB001379.Properties.NullValuePrompt = "0"
        txtDB001379.Properties.UseMaskAsDisplayFormat = True
        txtDB001379.Size = New System.Drawing.Size(150, 20)
        txtDB001379.TabIndex = 37
        txtDB001378.Location = New System.Drawing.Point(314, 196)
        txtDB001378.Name = "txtDB001378"
        txtDB001378.Properties.Appearance.Options.UseTextOptions = True
        txtDB001378.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        txtDB001378.Properties.CharacterCasing = CharacterCasing.Upper
        txtDB001378.Properties.MaxLength = 4
        txtDB001378.Size = New System.Drawing.Size(60, 20)
        txtDB001378.TabIndex = 35
        cmbDB001377.Location = New System.Drawing.Point(8, 196)
        cmbDB001377.Name = "cmbDB001377"
        cmbDB001377.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        cmbDB001377.Size = New System.Drawing.Size(160, 20)
        cmbDB001377.TabIndex = 33
        txtDB001376.EditValue = New Decimal(CType({0, 0, 0, 0}, Integer()))
        txtDB001376.Location = New System.Drawing.Point(632, 156)
        txtDB001376.Name = "txtDB001376"
        txtDB001376.Properties.Appearance.Options.UseTextOptions = True
        txtDB001376.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDB001376.Properties.CharacterCasing = CharacterCasing.Upper
        txtDB001376.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDB001376.Properties.MaskSettings.Set("mask", "n")
        txtDB001376.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDB001376.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDB001376.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDB001376.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        txtDB001376.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDB001376.Properties.MaxLength = 11
        txtDB001376.Properties.NullText = "0"
        txtDB001376.Properties.NullValuePrompt = "0"
        txtDB001376.Properties.UseMaskAsDisplayFormat = True
        txtDB001376.Size = New System.Drawing.Size(150, 20)
        txtDB001376.TabIndex = 31
        txtDB001375.EditValue = New Decimal(CType({0, 0, 0, 0}, Integer()))
        txtDB001375.Location = New System.Drawing.Point(476, 157)
        txtDB001375.Name = "txtDB001375"
        txtDB001375.Properties.Appearance.Options.UseTextOptions = True
        txtDB001375.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDB001375.Properties.CharacterCasing = CharacterCasing.Upper
        txtDB001375.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDB001375.Properties.MaskSettings.Set("mask", "n")
        txtDB001375.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDB001375.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDB001375.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDB001375.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        txtDB001375.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDB001375.Properties.MaxLength = 11
        txtDB001375.Properties.NullText = "0"
        txtDB001375.Properties.NullValuePrompt = "0"
        txtDB001375.Properties.UseMaskAsDisplayFormat = True
        txtDB001375.Size = New System.Drawing.Size(150, 20)
        txtDB001375.TabIndex = 29
        txtDB001374.EditValue = New Decimal(CType({0, 0, 0, 0}, Integer()))
        txtDB001374.Location = New System.Drawing.Point(320, 157)
        txtDB001374.Name = "txtDB001374"
        txtDB001374.Properties.Appearance.Options.UseTextOptions = True
        txtDB001374.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDB001374.Properties.CharacterCasing = CharacterCasing.Upper
        txtDB001374.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDB001374.Properties.MaskSettings.Set("mask", "n")
        txtDB001374.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDB001374.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDB001374.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDB001374.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        txtDB001374.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDB001374.Properties.MaxLength = 11
        txtDB001374.Properties.NullText = "0"
        txtDB001374.Properties.NullValuePrompt = "0"
        txtDB001374.Properties.UseMaskAsDisplayFormat = True
        txtDB001374.Size = New System.Drawing.Size(150, 20)
        txtDB001374.TabIndex = 27
        txtDB001373.EditValue = New Decimal(CType({0, 0, 0, 0}, Integer()))
        txtDB001373.Location = New System.Drawing.Point(164, 157)
        txtDB001373.Name = "txtDB001373"
        txtDB001373.Properties.Appearance.Options.UseTextOptions = True
        txtDB001373.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDB001373.Properties.CharacterCasing = CharacterCasing.Upper
        txtDB001373.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDB001373.Properties.MaskSettings.Set("mask", "n")
        txtDB001373.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDB001373.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDB001373.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDB001373.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        txtDB001373.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDB001373.Properties.MaxLength = 11
        txtDB001373.Properties.NullText = "0"
        txtDB001373.Properties.NullValuePrompt = "0"
        txtDB001373.Properties.UseMaskAsDisplayFormat = True
        txtDB001373.Size = New System.Drawing.Size(150, 20)
        txtDB001373.TabIndex = 25
        txtDB001372.EditValue = New Decimal(CType({0, 0, 0, 0}, Integer()))
        txtDB001372.Location = New System.Drawing.Point(8, 157)
        txtDB001372.Name = "txtDB001372"
        txtDB001372.Properties.Appearance.Options.UseTextOptions = True
        txtDB001372.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDB001372.Properties.CharacterCasing = CharacterCasing.Upper
        txtDB001372.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDB001372.Properties.MaskSettings.Set("mask", "n")
        txtDB001372.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDB001372.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDB001372.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDB001372.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        txtDB001372.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDB001372.Properties.MaxLength = 11
        txtDB001372.Properties.NullText = "0"
        txtDB001372.Properties.NullValuePrompt = "0"
        txtDB001372.Properties.UseMaskAsDisplayFormat = True
        txtDB001372.Size = New System.Drawing.Size(150, 20)
        txtDB001372.TabIndex = 23
        txtDB001371.EditValue = New Decimal(CType({0, 0, 0, 0}, Integer()))
        txtDB001371.Location = New System.Drawing.Point(632, 105)
        txtDB001371.Name = "txtDB001371"
        txtDB001371.Properties.Appearance.Options.UseTextOptions = True
        txtDB001371.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDB001371.Properties.CharacterCasing = CharacterCasing.Upper
        txtDB001371.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDB001371.Properties.MaskSettings.Set("mask", "n")
        txtDB001371.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDB001371.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDB001371.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDB001371.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        txtDB001371.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDB001371.Properties.MaxLength = 11
        txtDB001371.Properties.NullText = "0"
        txtDB001371.Properties.NullValuePrompt = "0"
        txtDB001371.Properties.UseMaskAsDisplayFormat = True
        txtDB001371.Size = New System.Drawing.Size(150, 20)
        txtDB001371.TabIndex = 21
        txtDB001370.EditValue = New Decimal(CType({0, 0, 0, 0}, Integer()))
        txtDB001370.Location = New System.Drawing.Point(476, 105)
        txtDB001370.Name = "txtDB001370"
        txtDB001370.Properties.Appearance.Options.UseTextOptions = True
        txtDB001370.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDB001370.Properties.CharacterCasing = CharacterCasing.Upper
        txtDB001370.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDB001370.Properties.MaskSettings.Set("mask", "n")
        txtDB001370.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDB001370.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDB001370.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDB001370.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        txtDB001370.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDB001370.Properties.MaxLength = 11
        txtDB001370.Properties.NullText = "0"
        txtDB001370.Properties.NullValuePrompt = "0"
        txtDB001370.Properties.UseMaskAsDisplayFormat = True
        txtDB001370.Size = New System.Drawing.Size(150, 20)
        txtDB001370.TabIndex = 19
        txtDB001369.EditValue = New Decimal(CType({0, 0, 0, 0}, Integer()))
        txtDB001369.Location = New System.Drawing.Point(320, 105)
        txtDB001369.Name = "txtDB001369"
        txtDB001369.Properties.Appearance.Options.UseTextOptions = True
        txtDB001369.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDB001369.Properties.CharacterCasing = CharacterCasing.Upper
        txtDB001369.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDB001369.Properties.MaskSettings.Set("mask", "n")
        txtDB001369.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDB001369.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDB001369.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDB001369.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        txtDB001369.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDB001369.Properties.MaxLength = 11
        txtDB001369.Properties.NullText = "0"
        txtDB001369.Properties.NullValuePrompt = "0"
        txtDB001369.Properties.UseMaskAsDisplayFormat = True
        txtDB001369.Size = New System.Drawing.Size(150, 20)
        txtDB001369.TabIndex = 17
        txtDB001367.EditValue = New Decimal(CType({0, 0, 0, 0}, Integer()))
        txtDB001367.Location = New System.Drawing.Point(9, 105)
        txtDB001367.Name = "txtDB001367"
        txtDB001367.Properties.Appearance.Options.UseTextOptions = True
        txtDB001367.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDB001367.Properties.CharacterCasing = CharacterCasing.Upper
        txtDB001367.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDB001367.Properties.MaskSettings.Set("mask", "n")
        txtDB001367.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDB001367.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDB001367.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDB001367.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        txtDB001367.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDB001367.Properties.MaxLength = 11
        txtDB001367.Properties.NullText = "0"
        txtDB001367.Properties.NullValuePrompt = "0"
        txtDB001367.Properties.UseMaskAsDisplayFormat = True
        txtDB001367.Size = New System.Drawing.Size(150, 20)
        txtDB001367.TabIndex = 13
        txtDB001362.EditValue = New Decimal(CType({0, 0, 0, 0}, Integer()))
        txtDB001362.Location = New System.Drawing.Point(164, 52)
        txtDB001362.Name = "txtDB001362"
        txtDB001362.Properties.Appearance.Options.UseTextOptions = True
        txtDB001362.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDB001362.Properties.CharacterCasing = CharacterCasing.Upper
        txtDB001362.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDB001362.Properties.MaskSettings.Set("mask", "n")
        txtDB001362.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDB001362.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDB001362.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDB001362.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        txtDB001362.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDB001362.Properties.MaxLength = 11
        txtDB001362.Properties.NullText = "0"
        txtDB001362.Properties.NullValuePrompt = "0"
        txtDB001362.Properties.UseMaskAsDisplayFormat = True
        txtDB001362.Size = New System.Drawing.Size(150, 20)
        txtDB001362.TabIndex = 3
        txtDB001361.EditValue = New Decimal(CType({0, 0, 0, 0}, Integer()))
        txtDB001361.Location = New System.Drawing.Point(8, 52)
        txtDB001361.Name = "txtDB001361"
        txtDB001361.Properties.Appearance.Options.UseTextOptions = True
        txtDB001361.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDB001361.Properties.CharacterCasing = CharacterCasing.Upper
        txtDB001361.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDB001361.Properties.MaskSettings.Set("mask", "n")
        txtDB001361.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDB001361.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDB001361.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDB001361.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        txtDB001361.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDB001361.Properties.MaxLength = 11
        txtDB001361.Properties.NullText = "0"
        txtDB001361.Properties.NullValuePrompt = "0"
        txtDB001361.Properties.UseMaskAsDisplayFormat = True
        txtDB001361.Size = New System.Drawing.Size(150, 20)
        txtDB001361.TabIndex = 1
        '
        'Label821
        '
        Label821.AutoSize = True
        Label821.Location = New System.Drawing.Point(669, 351)
        Label821.Name = "Label821"
        Label821.Size = New System.Drawing.Size(145, 13)
        Label821.TabIndex = 73
        Label821.Text = "403 - Codice fiscale sostituto"
        '
        'Label816
        '
        Label816.BackColor = System.Drawing.Color.Transparent
        Label816.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label816.Location = New System.Drawing.Point(602, 297)
        Label816.Name = "Label816"
        Label816.Size = New System.Drawing.Size(124, 26)
        Label816.TabIndex = 63
        Label816.Text = "395 - Tr. rec. succ. alle op. di cong."
        Label816.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label817
        '
        Label817.BackColor = System.Drawing.Color.Transparent
        Label817.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label817.Location = New System.Drawing.Point(452, 351)
        Label817.Name = "Label817"
        Label817.Size = New System.Drawing.Size(169, 14)
        Label817.TabIndex = 71
        Label817.Text = "400 - Tr. rec. entro le op. di cong."
        Label817.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label818
        '
        Label818.BackColor = System.Drawing.Color.Transparent
        Label818.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label818.Location = New System.Drawing.Point(285, 351)
        Label818.Name = "Label818"
        Label818.Size = New System.Drawing.Size(161, 14)
        Label818.TabIndex = 69
        Label818.Text = "399 - Trattamento non erogato"
        Label818.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label819
        '
        Label819.BackColor = System.Drawing.Color.Transparent
        Label819.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label819.Location = New System.Drawing.Point(114, 350)
        Label819.Name = "Label819"
        Label819.Size = New System.Drawing.Size(167, 14)
        Label819.TabIndex = 67
        Label819.Text = "398 - Trattamento erogato"
        Label819.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label820
        '
        Label820.BackColor = System.Drawing.Color.Transparent
        Label820.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label820.Location = New System.Drawing.Point(17, 348)
        Label820.Name = "Label820"
        Label820.Size = New System.Drawing.Size(88, 14)
        Label820.TabIndex = 65
        Label820.Text = "397 - Codice trattamento"
        Label820.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label815
        '
        Label815.BackColor = System.Drawing.Color.Transparent
        Label815.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label815.Location = New System.Drawing.Point(478, 297)
        Label815.Name = "Label815"
        Label815.Size = New System.Drawing.Size(121, 27)
        Label815.TabIndex = 61
        Label815.Text = "394 - Tr. da rec. succ. alle op. di cong."
        Label815.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label814
        '
        Label814.BackColor = System.Drawing.Color.Transparent
        Label814.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label814.Location = New System.Drawing.Point(349, 296)
        Label814.Name = "Label814"
        Label814.Size = New System.Drawing.Size(124, 27)
        Label814.TabIndex = 59
        Label814.Text = "393 - Tr. rec. entro le op. di cong."
        Label814.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label813
        '
        Label813.BackColor = System.Drawing.Color.Transparent
        Label813.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label813.Location = New System.Drawing.Point(232, 296)
        Label813.Name = "Label813"
        Label813.Size = New System.Drawing.Size(114, 27)
        Label813.TabIndex = 57
        Label813.Text = "392 - Trattamento non erogato"
        Label813.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label812
        '
        Label812.BackColor = System.Drawing.Color.Transparent
        Label812.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label812.Location = New System.Drawing.Point(113, 297)
        Label812.Name = "Label812"
        Label812.Size = New System.Drawing.Size(96, 27)
        Label812.TabIndex = 55
        Label812.Text = "391 - Trattamento erogato"
        Label812.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label780
        '
        Label780.BackColor = System.Drawing.Color.Transparent
        Label780.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label780.Location = New System.Drawing.Point(19, 296)
        Label780.Name = "Label780"
        Label780.Size = New System.Drawing.Size(88, 26)
        Label780.TabIndex = 53
        Label780.Text = "390 - Codice trattamento"
        Label780.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label779
        '
        Label779.BackColor = System.Drawing.Color.Transparent
        Label779.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label779.Location = New System.Drawing.Point(8, 278)
        Label779.Name = "Label779"
        Label779.Size = New System.Drawing.Size(840, 15)
        Label779.TabIndex = 52
        Label779.Text = "                                                                                        TRATTAMENTO INTEGRATIVO                                                                                        "
        Label779.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label778
        '
        Label778.BackColor = System.Drawing.Color.Transparent
        Label778.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label778.Location = New System.Drawing.Point(632, 179)
        Label778.Name = "Label778"
        Label778.Size = New System.Drawing.Size(149, 14)
        Label778.TabIndex = 38
        Label778.Text = "380 - Imposta estera definitiva"
        Label778.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label777
        '
        Label777.BackColor = System.Drawing.Color.Transparent
        Label777.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label777.Location = New System.Drawing.Point(460, 179)
        Label777.Name = "Label777"
        Label777.Size = New System.Drawing.Size(169, 14)
        Label777.TabIndex = 36
        Label777.Text = "379 - Reddito prodotto all’estero"
        Label777.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label776
        '
        Label776.BackColor = System.Drawing.Color.Transparent
        Label776.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label776.Location = New System.Drawing.Point(654, 235)
        Label776.Name = "Label776"
        Label776.Size = New System.Drawing.Size(152, 18)
        Label776.TabIndex = 50
        Label776.Text = "385 - Detrazione non fruita"
        Label776.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label775
        '
        Label775.BackColor = System.Drawing.Color.Transparent
        Label775.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label775.Location = New System.Drawing.Point(499, 235)
        Label775.Name = "Label775"
        Label775.Size = New System.Drawing.Size(152, 18)
        Label775.TabIndex = 48
        Label775.Text = "384 - Detrazione fruita"
        Label775.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label774
        '
        Label774.BackColor = System.Drawing.Color.Transparent
        Label774.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label774.Location = New System.Drawing.Point(344, 235)
        Label774.Name = "Label774"
        Label774.Size = New System.Drawing.Size(152, 18)
        Label774.TabIndex = 46
        Label774.Text = "383 - Comparto erogato"
        Label774.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label773
        '
        Label773.BackColor = System.Drawing.Color.Transparent
        Label773.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label773.Location = New System.Drawing.Point(344, 218)
        Label773.Name = "Label773"
        Label773.Size = New System.Drawing.Size(459, 15)
        Label773.TabIndex = 45
        Label773.Text = "                                                        COMPARTO SICUREZZA                                              "
        Label773.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label337
        '
        Label337.BackColor = System.Drawing.Color.Transparent
        Label337.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label337.Location = New System.Drawing.Point(166, 233)
        Label337.Name = "Label337"
        Label337.Size = New System.Drawing.Size(152, 18)
        Label337.TabIndex = 43
        Label337.Text = "382 - Rimborsato"
        Label337.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label338
        '
        Label338.BackColor = System.Drawing.Color.Transparent
        Label338.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label338.Location = New System.Drawing.Point(8, 233)
        Label338.Name = "Label338"
        Label338.Size = New System.Drawing.Size(152, 18)
        Label338.TabIndex = 41
        Label338.Text = "381 - Utilizzato"
        Label338.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label44
        '
        Label44.BackColor = System.Drawing.Color.Transparent
        Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label44.Location = New System.Drawing.Point(11, 218)
        Label44.Name = "Label44"
        Label44.Size = New System.Drawing.Size(307, 15)
        Label44.TabIndex = 40
        Label44.Text = "                          CREDITO D'IMPOSTA APE                          "
        Label44.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label118
        '
        Label118.AutoSize = True
        Label118.Location = New System.Drawing.Point(498, 140)
        Label118.Name = "Label118"
        Label118.Size = New System.Drawing.Size(103, 13)
        Label118.TabIndex = 28
        Label118.Text = "375 - Imposta netta"
        '
        'Label116
        '
        Label116.Location = New System.Drawing.Point(628, 127)
        Label116.Name = "Label116"
        Label116.Size = New System.Drawing.Size(149, 26)
        Label116.TabIndex = 30
        Label116.Text = "376 - Credito d’imposta per le imposte pagate all’estero"
        Label116.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label117
        '
        Label117.BackColor = System.Drawing.Color.Transparent
        Label117.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label117.Location = New System.Drawing.Point(226, 179)
        Label117.Name = "Label117"
        Label117.Size = New System.Drawing.Size(228, 14)
        Label117.TabIndex = 34
        Label117.Text = "378 - Anno di percezione reddito estero"
        Label117.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label111
        '
        Label111.BackColor = System.Drawing.Color.Transparent
        Label111.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label111.Location = New System.Drawing.Point(4, 179)
        Label111.Name = "Label111"
        Label111.Size = New System.Drawing.Size(191, 16)
        Label111.TabIndex = 32
        Label111.Text = "377 - Codice stato estero"
        Label111.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label112
        '
        Label112.BackColor = System.Drawing.Color.Transparent
        Label112.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label112.Location = New System.Drawing.Point(320, 127)
        Label112.Name = "Label112"
        Label112.Size = New System.Drawing.Size(152, 27)
        Label112.TabIndex = 26
        Label112.Text = "374 - Totale detrazioni"
        Label112.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label113
        '
        Label113.BackColor = System.Drawing.Color.Transparent
        Label113.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label113.Location = New System.Drawing.Point(161, 127)
        Label113.Name = "Label113"
        Label113.Size = New System.Drawing.Size(152, 27)
        Label113.TabIndex = 24
        Label113.Text = "373 - Credito per canoni di locazione recuperato"
        Label113.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label114
        '
        Label114.BackColor = System.Drawing.Color.Transparent
        Label114.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label114.Location = New System.Drawing.Point(3, 127)
        Label114.Name = "Label114"
        Label114.Size = New System.Drawing.Size(152, 27)
        Label114.TabIndex = 22
        Label114.Text = "372 - Credito non riconosciuto per canoni di locazione"
        Label114.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label115
        '
        Label115.BackColor = System.Drawing.Color.Transparent
        Label115.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label115.Location = New System.Drawing.Point(629, 75)
        Label115.Name = "Label115"
        Label115.Size = New System.Drawing.Size(152, 28)
        Label115.TabIndex = 20
        Label115.Text = "371 - Credito riconosciuto per canoni di locazione"
        Label115.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label109
        '
        Label109.BackColor = System.Drawing.Color.Transparent
        Label109.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label109.Location = New System.Drawing.Point(472, 75)
        Label109.Name = "Label109"
        Label109.Size = New System.Drawing.Size(152, 28)
        Label109.TabIndex = 18
        Label109.Text = "370 - Detrazioni per canoni di locazione"
        Label109.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label110
        '
        Label110.BackColor = System.Drawing.Color.Transparent
        Label110.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label110.Location = New System.Drawing.Point(317, 75)
        Label110.Name = "Label110"
        Label110.Size = New System.Drawing.Size(152, 28)
        Label110.TabIndex = 16
        Label110.Text = "369 - Totale detrazioni per oneri"
        Label110.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label102
        '
        Label102.BackColor = System.Drawing.Color.Transparent
        Label102.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label102.Location = New System.Drawing.Point(5, 75)
        Label102.Name = "Label102"
        Label102.Size = New System.Drawing.Size(152, 28)
        Label102.TabIndex = 12
        Label102.Text = "367 - Detr. per lav. dip., pensioni e redditi assimilati"
        Label102.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label107
        '
        Label107.BackColor = System.Drawing.Color.Transparent
        Label107.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label107.Location = New System.Drawing.Point(160, 23)
        Label107.Name = "Label107"
        Label107.Size = New System.Drawing.Size(152, 28)
        Label107.TabIndex = 2
        Label107.Text = "362 - Detrazioni per carichi di famiglia"
        Label107.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label108
        '
        Label108.BackColor = System.Drawing.Color.Transparent
        Label108.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label108.Location = New System.Drawing.Point(5, 23)
        Label108.Name = "Label108"
        Label108.Size = New System.Drawing.Size(152, 28)
        Label108.TabIndex = 0
        Label108.Text = "361 - Imposta lorda"
        Label108.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'GroupControl15
        '
        GroupControl15.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        GroupControl15.Controls.Add(Me.txtDB001352)
        GroupControl15.Controls.Add(Me.cmbDB001351)
        GroupControl15.Controls.Add(Me.txtDB001350)
        GroupControl15.Controls.Add(Me.cmbDB001349)
        GroupControl15.Controls.Add(Me.txtDB001348)
        GroupControl15.Controls.Add(Me.cmbDB001347)
        GroupControl15.Controls.Add(Me.txtDB001346)
        GroupControl15.Controls.Add(Me.cmbDB001345)
        GroupControl15.Controls.Add(Me.txtDB001344)
        GroupControl15.Controls.Add(Me.cmbDB001343)
        GroupControl15.Controls.Add(Me.txtDB001342)
        GroupControl15.Controls.Add(Me.cmbDB001341)
        GroupControl15.Controls.Add(Label95)
        GroupControl15.Controls.Add(Label96)
        GroupControl15.Controls.Add(Label97)
        GroupControl15.Controls.Add(Label98)
        GroupControl15.Controls.Add(Label99)
        GroupControl15.Controls.Add(Label100)
        GroupControl15.Controls.Add(Label93)
        GroupControl15.Controls.Add(Label94)
        GroupControl15.Controls.Add(Label91)
        GroupControl15.Controls.Add(Label92)
        GroupControl15.Controls.Add(Label90)
        GroupControl15.Controls.Add(Label89)
        GroupControl15.Location = New System.Drawing.Point(3, 3)
        GroupControl15.Name = "GroupControl15"
        GroupControl15.Size = New System.Drawing.Size(1238, 107)
        GroupControl15.TabIndex = 0
        GroupControl15.Text = "ONERI DETRAIBILI"
        '
        'txtDB001352
        '
        txtDB001352.EditValue = New Decimal(CType({0, 0, 0, 0}, Integer()))
        txtDB001352.Location = New System.Drawing.Point(695, 83)
        txtDB001352.Name = "txtDB001352"
        txtDB001352.Properties.Appearance.Options.UseTextOptions = True
        txtDB001352.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDB001352.Properties.CharacterCasing = CharacterCasing.Upper
        txtDB001352.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDB001352.Properties.MaskSettings.Set("mask", "n")
        txtDB001352.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDB001352.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDB001352.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDB001352.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        txtDB001352.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDB001352.Properties.MaxLength = 11
        txtDB001352.Properties.NullText = "0"
        txtDB001352.Properties.NullValuePrompt = "0"
        txtDB001352.Properties.UseMaskAsDisplayFormat = True
        txtDB001352.Size = New System.Drawing.Size(90, 20)
        txtDB001352.TabIndex = 23
        '
        'cmbDB001351
        '
        cmbDB001351.Location = New System.Drawing.Point(529, 83)
        cmbDB001351.Name = "cmbDB001351"
        cmbDB001351.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        cmbDB001351.Size = New System.Drawing.Size(160, 20)
        cmbDB001351.TabIndex = 21
        '
        'txtDB001350
        '
        txtDB001350.EditValue = New Decimal(CType({0, 0, 0, 0}, Integer()))
        txtDB001350.Location = New System.Drawing.Point(433, 83)
        txtDB001350.Name = "txtDB001350"
        txtDB001350.Properties.Appearance.Options.UseTextOptions = True
        txtDB001350.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDB001350.Properties.CharacterCasing = CharacterCasing.Upper
        txtDB001350.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDB001350.Properties.MaskSettings.Set("mask", "n")
        txtDB001350.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDB001350.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDB001350.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDB001350.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        txtDB001350.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDB001350.Properties.MaxLength = 11
        txtDB001350.Properties.NullText = "0"
        txtDB001350.Properties.NullValuePrompt = "0"
        txtDB001350.Properties.UseMaskAsDisplayFormat = True
        txtDB001350.Size = New System.Drawing.Size(90, 20)
        txtDB001350.TabIndex = 19
        '
        'cmbDB001349
        '
        cmbDB001349.Location = New System.Drawing.Point(267, 83)
    End Sub

End Class
