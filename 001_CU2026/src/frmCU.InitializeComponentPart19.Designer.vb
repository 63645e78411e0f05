Partial Class frmCU
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart19()
        Me.GroupControl21.Controls.Add(Me.Label448)
        Me.GroupControl21.Controls.Add(Me.Label447)
        Me.GroupControl21.Controls.Add(Me.Label446)
        Me.GroupControl21.Controls.Add(Me.Label445)
        Me.GroupControl21.Controls.Add(Me.Label444)
        Me.GroupControl21.Controls.Add(Me.Label443)
        Me.GroupControl21.Controls.Add(Me.Label167)
        Me.GroupControl21.Controls.Add(Me.Label168)
        Me.GroupControl21.Controls.Add(Me.Label169)
        Me.GroupControl21.Controls.Add(Me.Label170)
        Me.GroupControl21.Location = New System.Drawing.Point(3, 3)
        Me.GroupControl21.Name = "GroupControl21"
        Me.GroupControl21.Size = New System.Drawing.Size(1231, 129)
        Me.GroupControl21.TabIndex = 0
        Me.GroupControl21.Text = "COMPENSI RELATIVI AGLI ANNI PRECEDENTI SOGGETTI A TASSAZIONE SEPARATA (da non ind" &
    "icare nella dichiarazione dei redditi)"
        '
        'txtDB001526
        '
        Me.txtDB001526.Location = New System.Drawing.Point(899, 103)
        Me.txtDB001526.Name = "txtDB001526"
        Me.txtDB001526.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001526.Properties.MaxLength = 16
        Me.txtDB001526.Size = New System.Drawing.Size(160, 20)
        Me.txtDB001526.TabIndex = 28
        '
        'txtDB001525
        '
        Me.txtDB001525.EditValue = ""
        Me.txtDB001525.Location = New System.Drawing.Point(816, 103)
        Me.txtDB001525.Name = "txtDB001525"
        Me.txtDB001525.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001525.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDB001525.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001525.Properties.MaxLength = 4
        Me.txtDB001525.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001525.Size = New System.Drawing.Size(50, 20)
        Me.txtDB001525.TabIndex = 26
        '
        'txtDB001519
        '
        Me.txtDB001519.EditValue = ""
        Me.txtDB001519.Location = New System.Drawing.Point(32, 103)
        Me.txtDB001519.Name = "txtDB001519"
        Me.txtDB001519.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001519.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDB001519.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001519.Properties.MaxLength = 4
        Me.txtDB001519.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001519.Size = New System.Drawing.Size(50, 20)
        Me.txtDB001519.TabIndex = 14
        '
        'txtDB001524
        '
        Me.txtDB001524.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001524.Location = New System.Drawing.Point(672, 103)
        Me.txtDB001524.Name = "txtDB001524"
        Me.txtDB001524.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001524.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001524.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001524.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001524.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001524.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001524.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001524.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001524.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Zero)
        Me.txtDB001524.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001524.Properties.MaxLength = 11
        Me.txtDB001524.Properties.NullText = "0"
        Me.txtDB001524.Properties.NullValuePrompt = "0"
        Me.txtDB001524.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001524.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001524.TabIndex = 24
        '
        'txtDB001523
        '
        Me.txtDB001523.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001523.Location = New System.Drawing.Point(553, 103)
        Me.txtDB001523.Name = "txtDB001523"
        Me.txtDB001523.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001523.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001523.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001523.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001523.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001523.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001523.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001523.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001523.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Zero)
        Me.txtDB001523.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001523.Properties.MaxLength = 11
        Me.txtDB001523.Properties.NullText = "0"
        Me.txtDB001523.Properties.NullValuePrompt = "0"
        Me.txtDB001523.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001523.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001523.TabIndex = 22
        '
        'txtDB001522
        '
        Me.txtDB001522.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001522.Location = New System.Drawing.Point(447, 103)
        Me.txtDB001522.Name = "txtDB001522"
        Me.txtDB001522.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001522.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001522.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001522.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001522.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001522.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001522.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001522.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001522.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Zero)
        Me.txtDB001522.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001522.Properties.MaxLength = 11
        Me.txtDB001522.Properties.NullText = "0"
        Me.txtDB001522.Properties.NullValuePrompt = "0"
        Me.txtDB001522.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001522.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001522.TabIndex = 20
        '
        'txtDB001521
        '
        Me.txtDB001521.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001521.Location = New System.Drawing.Point(333, 103)
        Me.txtDB001521.Name = "txtDB001521"
        Me.txtDB001521.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001521.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001521.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001521.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001521.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001521.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001521.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001521.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001521.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Zero)
        Me.txtDB001521.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001521.Properties.MaxLength = 11
        Me.txtDB001521.Properties.NullText = "0"
        Me.txtDB001521.Properties.NullValuePrompt = "0"
        Me.txtDB001521.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001521.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001521.TabIndex = 18
        '
        'txtDB001520
        '
        Me.txtDB001520.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001520.Location = New System.Drawing.Point(151, 103)
        Me.txtDB001520.Name = "txtDB001520"
        Me.txtDB001520.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001520.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001520.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001520.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001520.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001520.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001520.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001520.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001520.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Zero)
        Me.txtDB001520.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001520.Properties.MaxLength = 11
        Me.txtDB001520.Properties.NullText = "0"
        Me.txtDB001520.Properties.NullValuePrompt = "0"
        Me.txtDB001520.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001520.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001520.TabIndex = 16
        '
        'txtDB001516
        '
        Me.txtDB001516.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001516.Location = New System.Drawing.Point(974, 53)
        Me.txtDB001516.Name = "txtDB001516"
        Me.txtDB001516.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001516.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001516.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001516.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001516.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001516.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001516.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001516.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001516.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Zero)
        Me.txtDB001516.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001516.Properties.MaxLength = 11
        Me.txtDB001516.Properties.NullText = "0"
        Me.txtDB001516.Properties.NullValuePrompt = "0"
        Me.txtDB001516.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001516.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001516.TabIndex = 12
        '
        'txtDB001515
        '
        Me.txtDB001515.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001515.Location = New System.Drawing.Point(850, 53)
        Me.txtDB001515.Name = "txtDB001515"
        Me.txtDB001515.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001515.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001515.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001515.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001515.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001515.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001515.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001515.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001515.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Zero)
        Me.txtDB001515.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001515.Properties.MaxLength = 11
        Me.txtDB001515.Properties.NullText = "0"
        Me.txtDB001515.Properties.NullValuePrompt = "0"
        Me.txtDB001515.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001515.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001515.TabIndex = 10
        '
        'txtDB001514
        '
        Me.txtDB001514.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001514.Location = New System.Drawing.Point(702, 53)
        Me.txtDB001514.Name = "txtDB001514"
        Me.txtDB001514.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001514.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001514.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001514.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001514.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001514.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001514.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001514.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001514.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Zero)
        Me.txtDB001514.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001514.Properties.MaxLength = 11
        Me.txtDB001514.Properties.NullText = "0"
        Me.txtDB001514.Properties.NullValuePrompt = "0"
        Me.txtDB001514.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001514.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001514.TabIndex = 7
        '
        'txtDB001513
        '
        Me.txtDB001513.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001513.Location = New System.Drawing.Point(531, 53)
        Me.txtDB001513.Name = "txtDB001513"
        Me.txtDB001513.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001513.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001513.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001513.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001513.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001513.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001513.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001513.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001513.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Zero)
        Me.txtDB001513.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001513.Properties.MaxLength = 11
        Me.txtDB001513.Properties.NullText = "0"
        Me.txtDB001513.Properties.NullValuePrompt = "0"
        Me.txtDB001513.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001513.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001513.TabIndex = 5
        '
        'txtDB001512
        '
        Me.txtDB001512.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001512.Location = New System.Drawing.Point(303, 53)
        Me.txtDB001512.Name = "txtDB001512"
        Me.txtDB001512.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001512.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001512.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001512.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001512.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001512.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001512.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001512.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001512.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Zero)
        Me.txtDB001512.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001512.Properties.MaxLength = 11
        Me.txtDB001512.Properties.NullText = "0"
        Me.txtDB001512.Properties.NullValuePrompt = "0"
        Me.txtDB001512.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001512.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001512.TabIndex = 3
        '
        'txtDB001511
        '
        Me.txtDB001511.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001511.Location = New System.Drawing.Point(73, 53)
        Me.txtDB001511.Name = "txtDB001511"
        Me.txtDB001511.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001511.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001511.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001511.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001511.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001511.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001511.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001511.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001511.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Zero)
        Me.txtDB001511.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001511.Properties.MaxLength = 11
        Me.txtDB001511.Properties.NullText = "0"
        Me.txtDB001511.Properties.NullValuePrompt = "0"
        Me.txtDB001511.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001511.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001511.TabIndex = 1
        '
        'Label153
        '
        Me.Label153.BackColor = System.Drawing.Color.Transparent
        Me.Label153.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label153.Location = New System.Drawing.Point(969, 39)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(120, 13)
        Me.Label153.TabIndex = 11
        Me.Label153.Text = "516 - Detrazione fruita"
        Me.Label153.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label152
        '
        Me.Label152.BackColor = System.Drawing.Color.Transparent
        Me.Label152.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label152.Location = New System.Drawing.Point(830, 39)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(133, 13)
        Me.Label152.TabIndex = 9
        Me.Label152.Text = "515 - Compenso erogato"
        Me.Label152.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label141
        '
        Me.Label141.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label141.Location = New System.Drawing.Point(830, 24)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(259, 13)
        Me.Label141.TabIndex = 8
        Me.Label141.Text = "                    COMPARTO SICUREZZA                    "
        Me.Label141.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label450
        '
        Me.Label450.AutoSize = True
        Me.Label450.Location = New System.Drawing.Point(896, 88)
        Me.Label450.Name = "Label450"
        Me.Label450.Size = New System.Drawing.Size(162, 13)
        Me.Label450.TabIndex = 27
        Me.Label450.Text = "526 - Codice fiscale del sostituto"
        '
        'Label449
        '
        Me.Label449.BackColor = System.Drawing.Color.Transparent
        Me.Label449.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label449.Location = New System.Drawing.Point(795, 74)
        Me.Label449.Name = "Label449"
        Me.Label449.Size = New System.Drawing.Size(95, 28)
        Me.Label449.TabIndex = 25
        Me.Label449.Text = "525 - Periodo d’imposta"
        Me.Label449.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label448
        '
        Me.Label448.BackColor = System.Drawing.Color.Transparent
        Me.Label448.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label448.Location = New System.Drawing.Point(655, 74)
        Me.Label448.Name = "Label448"
        Me.Label448.Size = New System.Drawing.Size(134, 28)
        Me.Label448.TabIndex = 23
        Me.Label448.Text = "524 - Detrazioni (Art. 21, comma 4, del T.U.I.R.)"
        Me.Label448.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label447
        '
        Me.Label447.BackColor = System.Drawing.Color.Transparent
        Me.Label447.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label447.Location = New System.Drawing.Point(560, 75)
        Me.Label447.Name = "Label447"
        Me.Label447.Size = New System.Drawing.Size(93, 26)
        Me.Label447.TabIndex = 21
        Me.Label447.Text = "523 - Ritenute sospese"
        Me.Label447.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label446
        '
        Me.Label446.BackColor = System.Drawing.Color.Transparent
        Me.Label446.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label446.Location = New System.Drawing.Point(468, 76)
        Me.Label446.Name = "Label446"
        Me.Label446.Size = New System.Drawing.Size(93, 26)
        Me.Label446.TabIndex = 19
        Me.Label446.Text = "522 - Ritenute operate"
        Me.Label446.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label445
        '
        Me.Label445.BackColor = System.Drawing.Color.Transparent
        Me.Label445.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label445.Location = New System.Drawing.Point(296, 76)
        Me.Label445.Name = "Label445"
        Me.Label445.Size = New System.Drawing.Size(179, 26)
        Me.Label445.TabIndex = 17
        Me.Label445.Text = "521 - Compensi arretrati per i quali non è possibile fruire delle detrazioni"
        Me.Label445.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label444
        '
        Me.Label444.BackColor = System.Drawing.Color.Transparent
        Me.Label444.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label444.Location = New System.Drawing.Point(114, 76)
        Me.Label444.Name = "Label444"
        Me.Label444.Size = New System.Drawing.Size(176, 26)
        Me.Label444.TabIndex = 15
        Me.Label444.Text = "520 - Compensi arretrati per i quali è possibile fruire delle detrazioni"
        Me.Label444.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label443
        '
        Me.Label443.BackColor = System.Drawing.Color.Transparent
        Me.Label443.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label443.Location = New System.Drawing.Point(5, 76)
        Me.Label443.Name = "Label443"
        Me.Label443.Size = New System.Drawing.Size(103, 26)
        Me.Label443.TabIndex = 13
        Me.Label443.Text = "519 - Anno apertura successione"
        Me.Label443.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label167
        '
        Me.Label167.BackColor = System.Drawing.Color.Transparent
        Me.Label167.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label167.Location = New System.Drawing.Point(681, 23)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(152, 27)
        Me.Label167.TabIndex = 6
        Me.Label167.Text = "514 - Totale ritenute sospese"
        Me.Label167.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label168
        '
        Me.Label168.BackColor = System.Drawing.Color.Transparent
        Me.Label168.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label168.Location = New System.Drawing.Point(509, 23)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(152, 27)
        Me.Label168.TabIndex = 4
        Me.Label168.Text = "513 - Totale ritenute operate"
        Me.Label168.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label169
        '
        Me.Label169.BackColor = System.Drawing.Color.Transparent
        Me.Label169.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label169.Location = New System.Drawing.Point(253, 23)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(220, 27)
        Me.Label169.TabIndex = 2
        Me.Label169.Text = "512 - Totale compensi arretrati per i quali non è possibile fruire delle detrazion" &
    "i"
        Me.Label169.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label170
        '
        Me.Label170.BackColor = System.Drawing.Color.Transparent
        Me.Label170.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label170.Location = New System.Drawing.Point(5, 23)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(240, 27)
        Me.Label170.TabIndex = 0
        Me.Label170.Text = "511 - Totale compensi arretrati per i quali è possibile fruire delle detrazioni"
        Me.Label170.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiTabPageG8
        '
        Me.UiTabPageG8.Controls.Add(Me.GroupControl23)
        Me.UiTabPageG8.Name = "UiTabPageG8"
        Me.UiTabPageG8.Size = New System.Drawing.Size(1244, 544)
        Me.UiTabPageG8.Text = "FISCALI pag.8"
        '
        'GroupControl23
        '
        Me.GroupControl23.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl23.Controls.Add(Me.Label847)
        Me.GroupControl23.Controls.Add(Me.Label846)
        Me.GroupControl23.Controls.Add(Me.txtDB001602)
        Me.GroupControl23.Controls.Add(Me.txtDB001582)
        Me.GroupControl23.Controls.Add(Me.txtDB001613)
        Me.GroupControl23.Controls.Add(Me.cmbDB001614)
        Me.GroupControl23.Controls.Add(Me.txtDB001620)
        Me.GroupControl23.Controls.Add(Me.txtDB001619)
        Me.GroupControl23.Controls.Add(Me.txtDB001618)
        Me.GroupControl23.Controls.Add(Me.txtDB001617)
        Me.GroupControl23.Controls.Add(Me.txtDB001616)
        Me.GroupControl23.Controls.Add(Me.txtDB001615)
        Me.GroupControl23.Controls.Add(Me.txtDB001612)
        Me.GroupControl23.Controls.Add(Me.txtDB001611)
        Me.GroupControl23.Controls.Add(Me.txtDB001601)
        Me.GroupControl23.Controls.Add(Me.txtDB001600)
        Me.GroupControl23.Controls.Add(Me.txtDB001599)
        Me.GroupControl23.Controls.Add(Me.txtDB001598)
        Me.GroupControl23.Controls.Add(Me.txtDB001597)
        Me.GroupControl23.Controls.Add(Me.txtDB001596)
        Me.GroupControl23.Controls.Add(Me.txtDB001595)
        Me.GroupControl23.Controls.Add(Me.txtDB001594)
        Me.GroupControl23.Controls.Add(Me.txtDB001593)
        Me.GroupControl23.Controls.Add(Me.txtDB001592)
        Me.GroupControl23.Controls.Add(Me.cmbDB001591)
        Me.GroupControl23.Controls.Add(Me.txtDB001581)
        Me.GroupControl23.Controls.Add(Me.txtDB001580)
        Me.GroupControl23.Controls.Add(Me.txtDB001579)
        Me.GroupControl23.Controls.Add(Me.txtDB001578)
        Me.GroupControl23.Controls.Add(Me.txtDB001577)
        Me.GroupControl23.Controls.Add(Me.txtDB001576)
        Me.GroupControl23.Controls.Add(Me.txtDB001575)
        Me.GroupControl23.Controls.Add(Me.txtDB001574)
        Me.GroupControl23.Controls.Add(Me.txtDB001573)
        Me.GroupControl23.Controls.Add(Me.txtDB001572)
        Me.GroupControl23.Controls.Add(Me.Label384)
        Me.GroupControl23.Controls.Add(Me.cmbDB001571)
        Me.GroupControl23.Controls.Add(Me.Label781)
        Me.GroupControl23.Controls.Add(Me.Label763)
        Me.GroupControl23.Controls.Add(Me.Label431)
        Me.GroupControl23.Controls.Add(Me.Label382)
        Me.GroupControl23.Controls.Add(Me.Label689)
        Me.GroupControl23.Controls.Add(Me.Label688)
        Me.GroupControl23.Controls.Add(Me.Label146)
        Me.GroupControl23.Controls.Add(Me.Label687)
        Me.GroupControl23.Controls.Add(Me.Label145)
        Me.GroupControl23.Controls.Add(Me.Label147)
        Me.GroupControl23.Controls.Add(Me.Label144)
        Me.GroupControl23.Controls.Add(Me.Label643)
        Me.GroupControl23.Controls.Add(Me.Label642)
        Me.GroupControl23.Controls.Add(Me.Label641)
        Me.GroupControl23.Controls.Add(Me.Label652)
        Me.GroupControl23.Controls.Add(Me.Label640)
        Me.GroupControl23.Controls.Add(Me.Label639)
        Me.GroupControl23.Controls.Add(Me.Label645)
        Me.GroupControl23.Controls.Add(Me.Label660)
        Me.GroupControl23.Controls.Add(Me.Label385)
        Me.GroupControl23.Controls.Add(Me.Label653)
        Me.GroupControl23.Controls.Add(Me.Label659)
        Me.GroupControl23.Controls.Add(Me.Label654)
        Me.GroupControl23.Controls.Add(Me.Label658)
        Me.GroupControl23.Controls.Add(Me.Label383)
        Me.GroupControl23.Controls.Add(Me.Label657)
        Me.GroupControl23.Controls.Add(Me.Label638)
        Me.GroupControl23.Controls.Add(Me.Label655)
        Me.GroupControl23.Controls.Add(Me.Label656)
        Me.GroupControl23.Controls.Add(Me.Label336)
        Me.GroupControl23.Controls.Add(Me.Label644)
        Me.GroupControl23.Controls.Add(Me.Label335)
        Me.GroupControl23.Location = New System.Drawing.Point(4, 3)
        Me.GroupControl23.Name = "GroupControl23"
        Me.GroupControl23.Size = New System.Drawing.Size(1238, 398)
        Me.GroupControl23.TabIndex = 0
        Me.GroupControl23.Text = "SOMME EROGATE PER PREMI DI RISULTATO IN FORZA DI CONTRATTI COLLETTIVI AZIENDALI O" &
    " TERRITORIALI"
        '
        'Label847
        '
        Me.Label847.BackColor = System.Drawing.Color.Transparent
        Me.Label847.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label847.Location = New System.Drawing.Point(486, 197)
        Me.Label847.Name = "Label847"
        Me.Label847.Size = New System.Drawing.Size(113, 40)
        Me.Label847.TabIndex = 46
        Me.Label847.Text = "601 - di cui Benefeti erogati in caso di figli fiscalmente a carico"
        Me.Label847.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label846
        '
        Me.Label846.BackColor = System.Drawing.Color.Transparent
        Me.Label846.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label846.Location = New System.Drawing.Point(465, 91)
        Me.Label846.Name = "Label846"
        Me.Label846.Size = New System.Drawing.Size(170, 27)
        Me.Label846.TabIndex = 20
        Me.Label846.Text = "581 - di cui Benefit erogati in caso di figli fiscalmente a carico"
        Me.Label846.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001602
        '
        Me.txtDB001602.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001602.Location = New System.Drawing.Point(611, 240)
        Me.txtDB001602.Name = "txtDB001602"
        Me.txtDB001602.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001602.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001602.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001602.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001602.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001602.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001602.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001602.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001602.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Zero)
        Me.txtDB001602.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001602.Properties.MaxLength = 11
        Me.txtDB001602.Properties.NullText = "0"
        Me.txtDB001602.Properties.NullValuePrompt = "0"
        Me.txtDB001602.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001602.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001602.TabIndex = 49
        '
        'txtDB001582
        '
        Me.txtDB001582.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001582.Location = New System.Drawing.Point(657, 121)
        Me.txtDB001582.Name = "txtDB001582"
        Me.txtDB001582.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001582.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001582.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001582.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001582.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001582.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001582.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001582.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001582.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Zero)
        Me.txtDB001582.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001582.Properties.MaxLength = 11
        Me.txtDB001582.Properties.NullText = "0"
        Me.txtDB001582.Properties.NullValuePrompt = "0"
        Me.txtDB001582.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001582.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001582.TabIndex = 23
        '
        'txtDB001613
        '
        Me.txtDB001613.Location = New System.Drawing.Point(489, 312)
        Me.txtDB001613.Name = "txtDB001613"
        Me.txtDB001613.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001613.Properties.MaxLength = 16
        Me.txtDB001613.Size = New System.Drawing.Size(160, 20)
        Me.txtDB001613.TabIndex = 58
        '
        'cmbDB001614
        '
        Me.cmbDB001614.Location = New System.Drawing.Point(749, 314)
        Me.cmbDB001614.Name = "cmbDB001614"
        Me.cmbDB001614.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbDB001614.Size = New System.Drawing.Size(53, 20)
        Me.cmbDB001614.TabIndex = 60
        '
        'txtDB001620
        '
        Me.txtDB001620.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001620.Location = New System.Drawing.Point(705, 364)
        Me.txtDB001620.Name = "txtDB001620"
        Me.txtDB001620.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001620.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001620.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001620.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001620.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001620.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001620.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001620.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001620.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Zero)
        Me.txtDB001620.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001620.Properties.MaxLength = 11
        Me.txtDB001620.Properties.NullText = "0"
        Me.txtDB001620.Properties.NullValuePrompt = "0"
        Me.txtDB001620.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001620.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001620.TabIndex = 72
        '
        'txtDB001619
        '
        Me.txtDB001619.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001619.Location = New System.Drawing.Point(554, 367)
        Me.txtDB001619.Name = "txtDB001619"
        Me.txtDB001619.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001619.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001619.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001619.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001619.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001619.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001619.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001619.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001619.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Zero)
        Me.txtDB001619.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001619.Properties.MaxLength = 11
        Me.txtDB001619.Properties.NullText = "0"
        Me.txtDB001619.Properties.NullValuePrompt = "0"
        Me.txtDB001619.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001619.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001619.TabIndex = 70
        '
        'txtDB001618
        '
        Me.txtDB001618.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001618.Location = New System.Drawing.Point(408, 364)
        Me.txtDB001618.Name = "txtDB001618"
        Me.txtDB001618.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001618.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001618.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001618.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001618.Properties.MaskSettings.Set("mask", "n")
    End Sub

End Class
