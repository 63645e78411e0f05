Partial Class frmCU
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart15()
        '
        'txtDB001451
        '
        Me.txtDB001451.Location = New System.Drawing.Point(96, 68)
        Me.txtDB001451.Name = "txtDB001451"
        Me.txtDB001451.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001451.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001451.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001451.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001451.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001451.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001451.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001451.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001451.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        Me.txtDB001451.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001451.Properties.MaxLength = 11
        Me.txtDB001451.Properties.NullText = "0"
        Me.txtDB001451.Properties.NullValuePrompt = "0"
        Me.txtDB001451.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001451.Size = New System.Drawing.Size(84, 20)
        Me.txtDB001451.TabIndex = 53
        '
        'Label882
        '
        Me.Label882.BackColor = System.Drawing.Color.Transparent
        Me.Label882.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label882.Location = New System.Drawing.Point(93, 39)
        Me.Label882.Name = "Label882"
        Me.Label882.Size = New System.Drawing.Size(87, 26)
        Me.Label882.TabIndex = 52
        Me.Label882.Text = "451 - Ritenute"
        Me.Label882.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label881
        '
        Me.Label881.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label881.Location = New System.Drawing.Point(95, 24)
        Me.Label881.Name = "Label881"
        Me.Label881.Size = New System.Drawing.Size(352, 13)
        Me.Label881.TabIndex = 51
        Me.Label881.Text = "                  FRONTALIERI SVIZZERI                 "
        Me.Label881.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001479
        '
        Me.txtDB001479.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001479.Location = New System.Drawing.Point(575, 253)
        Me.txtDB001479.Name = "txtDB001479"
        Me.txtDB001479.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001479.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001479.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001479.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001479.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001479.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001479.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001479.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001479.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        Me.txtDB001479.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001479.Properties.MaxLength = 11
        Me.txtDB001479.Properties.NullText = "0"
        Me.txtDB001479.Properties.NullValuePrompt = "0"
        Me.txtDB001479.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001479.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001479.TabIndex = 50
        '
        'Label845
        '
        Me.Label845.BackColor = System.Drawing.Color.Transparent
        Me.Label845.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label845.Location = New System.Drawing.Point(575, 210)
        Me.Label845.Name = "Label845"
        Me.Label845.Size = New System.Drawing.Size(100, 40)
        Me.Label845.TabIndex = 49
        Me.Label845.Text = "479 - Trattamento integrativo speciale erogato"
        Me.Label845.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001478
        '
        Me.txtDB001478.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001478.Location = New System.Drawing.Point(469, 253)
        Me.txtDB001478.Name = "txtDB001478"
        Me.txtDB001478.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001478.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001478.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001478.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001478.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001478.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001478.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001478.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001478.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        Me.txtDB001478.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001478.Properties.MaxLength = 11
        Me.txtDB001478.Properties.NullText = "0"
        Me.txtDB001478.Properties.NullValuePrompt = "0"
        Me.txtDB001478.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001478.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001478.TabIndex = 48
        '
        'txtDB001477
        '
        Me.txtDB001477.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001477.Location = New System.Drawing.Point(363, 252)
        Me.txtDB001477.Name = "txtDB001477"
        Me.txtDB001477.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001477.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001477.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001477.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001477.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001477.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001477.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001477.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001477.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        Me.txtDB001477.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001477.Properties.MaxLength = 11
        Me.txtDB001477.Properties.NullText = "0"
        Me.txtDB001477.Properties.NullValuePrompt = "0"
        Me.txtDB001477.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001477.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001477.TabIndex = 46
        '
        'Label101
        '
        Me.Label101.BackColor = System.Drawing.Color.Transparent
        Me.Label101.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.Location = New System.Drawing.Point(363, 210)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(100, 39)
        Me.Label101.TabIndex = 45
        Me.Label101.Text = "477 - Somme restituite al netto della ritenuta subita"
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'chkDB001472
        '
        Me.chkDB001472.Location = New System.Drawing.Point(532, 191)
        Me.chkDB001472.Name = "chkDB001472"
        Me.chkDB001472.Properties.Caption = "472 - Applicazione maggiore ritenuta"
        Me.chkDB001472.Size = New System.Drawing.Size(210, 20)
        Me.chkDB001472.TabIndex = 36
        '
        'txtDB001466
        '
        Me.txtDB001466.EditValue = ""
        Me.txtDB001466.Location = New System.Drawing.Point(594, 134)
        Me.txtDB001466.Name = "txtDB001466"
        Me.txtDB001466.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001466.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDB001466.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001466.Properties.MaxLength = 4
        Me.txtDB001466.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001466.Size = New System.Drawing.Size(50, 20)
        Me.txtDB001466.TabIndex = 24
        '
        'cmbDB001473
        '
        Me.cmbDB001473.Location = New System.Drawing.Point(748, 191)
        Me.cmbDB001473.Name = "cmbDB001473"
        Me.cmbDB001473.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbDB001473.Size = New System.Drawing.Size(61, 20)
        Me.cmbDB001473.TabIndex = 38
        '
        'cmbDB001464
        '
        Me.cmbDB001464.Location = New System.Drawing.Point(386, 132)
        Me.cmbDB001464.Name = "cmbDB001464"
        Me.cmbDB001464.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbDB001464.Size = New System.Drawing.Size(61, 20)
        Me.cmbDB001464.TabIndex = 19
        '
        'cmbDB001462
        '
        Me.cmbDB001462.Location = New System.Drawing.Point(184, 132)
        Me.cmbDB001462.Name = "cmbDB001462"
        Me.cmbDB001462.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbDB001462.Size = New System.Drawing.Size(61, 20)
        Me.cmbDB001462.TabIndex = 15
        '
        'txtDB001461
        '
        Me.txtDB001461.EditValue = "0"
        Me.txtDB001461.Location = New System.Drawing.Point(103, 134)
        Me.txtDB001461.Name = "txtDB001461"
        Me.txtDB001461.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001461.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDB001461.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001461.Properties.MaxLength = 6
        Me.txtDB001461.Properties.NullText = "0"
        Me.txtDB001461.Properties.NullValuePrompt = "0"
        Me.txtDB001461.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001461.Size = New System.Drawing.Size(60, 20)
        Me.txtDB001461.TabIndex = 12
        '
        'txtDB001458
        '
        Me.txtDB001458.EditValue = "0"
        Me.txtDB001458.Location = New System.Drawing.Point(806, 68)
        Me.txtDB001458.Name = "txtDB001458"
        Me.txtDB001458.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001458.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDB001458.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001458.Properties.MaxLength = 6
        Me.txtDB001458.Properties.NullText = "0"
        Me.txtDB001458.Properties.NullValuePrompt = "0"
        Me.txtDB001458.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001458.Size = New System.Drawing.Size(60, 20)
        Me.txtDB001458.TabIndex = 8
        '
        'txtDB001475
        '
        Me.txtDB001475.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001475.Location = New System.Drawing.Point(133, 252)
        Me.txtDB001475.Name = "txtDB001475"
        Me.txtDB001475.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001475.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001475.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001475.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001475.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001475.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001475.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001475.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001475.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        Me.txtDB001475.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001475.Properties.MaxLength = 11
        Me.txtDB001475.Properties.NullText = "0"
        Me.txtDB001475.Properties.NullValuePrompt = "0"
        Me.txtDB001475.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001475.Size = New System.Drawing.Size(108, 20)
        Me.txtDB001475.TabIndex = 42
        '
        'txtDB001474
        '
        Me.txtDB001474.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001474.Location = New System.Drawing.Point(5, 253)
        Me.txtDB001474.Name = "txtDB001474"
        Me.txtDB001474.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001474.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001474.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001474.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001474.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001474.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001474.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001474.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001474.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        Me.txtDB001474.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001474.Properties.MaxLength = 11
        Me.txtDB001474.Properties.NullText = "0"
        Me.txtDB001474.Properties.NullValuePrompt = "0"
        Me.txtDB001474.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001474.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001474.TabIndex = 40
        '
        'txtDB001471
        '
        Me.txtDB001471.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001471.Location = New System.Drawing.Point(396, 189)
        Me.txtDB001471.Name = "txtDB001471"
        Me.txtDB001471.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001471.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001471.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001471.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001471.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001471.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001471.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001471.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001471.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        Me.txtDB001471.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001471.Properties.MaxLength = 11
        Me.txtDB001471.Properties.NullText = "0"
        Me.txtDB001471.Properties.NullValuePrompt = "0"
        Me.txtDB001471.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001471.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001471.TabIndex = 35
        '
        'txtDB001470
        '
        Me.txtDB001470.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001470.Location = New System.Drawing.Point(235, 191)
        Me.txtDB001470.Name = "txtDB001470"
        Me.txtDB001470.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001470.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001470.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001470.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001470.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001470.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001470.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001470.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001470.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        Me.txtDB001470.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001470.Properties.MaxLength = 11
        Me.txtDB001470.Properties.NullText = "0"
        Me.txtDB001470.Properties.NullValuePrompt = "0"
        Me.txtDB001470.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001470.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001470.TabIndex = 33
        '
        'txtDB001469
        '
        Me.txtDB001469.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001469.Location = New System.Drawing.Point(28, 191)
        Me.txtDB001469.Name = "txtDB001469"
        Me.txtDB001469.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001469.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001469.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001469.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001469.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001469.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001469.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001469.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001469.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        Me.txtDB001469.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001469.Properties.MaxLength = 11
        Me.txtDB001469.Properties.NullText = "0"
        Me.txtDB001469.Properties.NullValuePrompt = "0"
        Me.txtDB001469.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001469.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001469.TabIndex = 31
        '
        'txtDB001468
        '
        Me.txtDB001468.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001468.Location = New System.Drawing.Point(766, 134)
        Me.txtDB001468.Name = "txtDB001468"
        Me.txtDB001468.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001468.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001468.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001468.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001468.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001468.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001468.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001468.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001468.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        Me.txtDB001468.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001468.Properties.MaxLength = 11
        Me.txtDB001468.Properties.NullText = "0"
        Me.txtDB001468.Properties.NullValuePrompt = "0"
        Me.txtDB001468.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001468.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001468.TabIndex = 28
        '
        'txtDB001467
        '
        Me.txtDB001467.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001467.Location = New System.Drawing.Point(660, 134)
        Me.txtDB001467.Name = "txtDB001467"
        Me.txtDB001467.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001467.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001467.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001467.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001467.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001467.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001467.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001467.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001467.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        Me.txtDB001467.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001467.Properties.MaxLength = 11
        Me.txtDB001467.Properties.NullText = "0"
        Me.txtDB001467.Properties.NullValuePrompt = "0"
        Me.txtDB001467.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001467.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001467.TabIndex = 26
        '
        'txtDB001465
        '
        Me.txtDB001465.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001465.Location = New System.Drawing.Point(453, 132)
        Me.txtDB001465.Name = "txtDB001465"
        Me.txtDB001465.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001465.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001465.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001465.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001465.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001465.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001465.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001465.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001465.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        Me.txtDB001465.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001465.Properties.MaxLength = 11
        Me.txtDB001465.Properties.NullText = "0"
        Me.txtDB001465.Properties.NullValuePrompt = "0"
        Me.txtDB001465.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001465.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001465.TabIndex = 21
        '
        'txtDB001463
        '
        Me.txtDB001463.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001463.Location = New System.Drawing.Point(260, 132)
        Me.txtDB001463.Name = "txtDB001463"
        Me.txtDB001463.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001463.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001463.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001463.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001463.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001463.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001463.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001463.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001463.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        Me.txtDB001463.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001463.Properties.MaxLength = 11
        Me.txtDB001463.Properties.NullText = "0"
        Me.txtDB001463.Properties.NullValuePrompt = "0"
        Me.txtDB001463.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001463.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001463.TabIndex = 17
        '
        'txtDB001459
        '
        Me.txtDB001459.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001459.Location = New System.Drawing.Point(5, 134)
        Me.txtDB001459.Name = "txtDB001459"
        Me.txtDB001459.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001459.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001459.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001459.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001459.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001459.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001459.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001459.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001459.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        Me.txtDB001459.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001459.Properties.MaxLength = 11
        Me.txtDB001459.Properties.NullText = "0"
        Me.txtDB001459.Properties.NullValuePrompt = "0"
        Me.txtDB001459.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001459.Size = New System.Drawing.Size(82, 20)
        Me.txtDB001459.TabIndex = 10
        '
        'txtDB001457
        '
        Me.txtDB001457.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001457.Location = New System.Drawing.Point(683, 68)
        Me.txtDB001457.Name = "txtDB001457"
        Me.txtDB001457.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001457.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001457.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001457.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001457.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001457.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001457.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001457.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001457.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        Me.txtDB001457.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001457.Properties.MaxLength = 11
        Me.txtDB001457.Properties.NullText = "0"
        Me.txtDB001457.Properties.NullValuePrompt = "0"
        Me.txtDB001457.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001457.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001457.TabIndex = 6
        '
        'txtDB001456
        '
        Me.txtDB001456.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001456.Location = New System.Drawing.Point(571, 68)
        Me.txtDB001456.Name = "txtDB001456"
        Me.txtDB001456.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001456.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001456.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001456.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001456.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001456.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001456.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001456.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001456.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        Me.txtDB001456.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001456.Properties.MaxLength = 11
        Me.txtDB001456.Properties.NullText = "0"
        Me.txtDB001456.Properties.NullValuePrompt = "0"
        Me.txtDB001456.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001456.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001456.TabIndex = 4
        '
        'txtDB001455
        '
        Me.txtDB001455.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001455.Location = New System.Drawing.Point(452, 68)
        Me.txtDB001455.Name = "txtDB001455"
        Me.txtDB001455.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001455.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001455.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001455.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001455.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001455.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001455.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001455.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001455.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        Me.txtDB001455.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001455.Properties.MaxLength = 11
        Me.txtDB001455.Properties.NullText = "0"
        Me.txtDB001455.Properties.NullValuePrompt = "0"
        Me.txtDB001455.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001455.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001455.TabIndex = 2
        '
        'Label823
        '
        Me.Label823.BackColor = System.Drawing.Color.Transparent
        Me.Label823.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label823.Location = New System.Drawing.Point(470, 211)
        Me.Label823.Name = "Label823"
        Me.Label823.Size = New System.Drawing.Size(100, 39)
        Me.Label823.TabIndex = 43
        Me.Label823.Text = "478 - Indennità di disoccupazione NASPI"
        Me.Label823.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label822
        '
        Me.Label822.BackColor = System.Drawing.Color.Transparent
        Me.Label822.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label822.Location = New System.Drawing.Point(111, 214)
        Me.Label822.Name = "Label822"
        Me.Label822.Size = New System.Drawing.Size(144, 36)
        Me.Label822.TabIndex = 41
        Me.Label822.Text = "475 - Erogazioni in nauta - " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "con figli fiscalmetne a carico"
        Me.Label822.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label125
        '
        Me.Label125.BackColor = System.Drawing.Color.Transparent
        Me.Label125.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label125.Location = New System.Drawing.Point(5, 211)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(100, 39)
        Me.Label125.TabIndex = 39
        Me.Label125.Text = "474 - Erogazioni in natura - " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Benefit base"
        Me.Label125.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label142
        '
        Me.Label142.BackColor = System.Drawing.Color.Transparent
        Me.Label142.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label142.Location = New System.Drawing.Point(680, 37)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(111, 26)
        Me.Label142.TabIndex = 5
        Me.Label142.Text = "457 - Pensione orfani non campione d'Italia"
        Me.Label142.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label334
        '
        Me.Label334.BackColor = System.Drawing.Color.Transparent
        Me.Label334.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label334.Location = New System.Drawing.Point(763, 118)
        Me.Label334.Name = "Label334"
        Me.Label334.Size = New System.Drawing.Size(100, 13)
        Me.Label334.TabIndex = 27
        Me.Label334.Text = "468 - ritenute"
        Me.Label334.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label430
        '
        Me.Label430.BackColor = System.Drawing.Color.Transparent
        Me.Label430.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label430.Location = New System.Drawing.Point(184, 154)
        Me.Label430.Name = "Label430"
        Me.Label430.Size = New System.Drawing.Size(195, 34)
        Me.Label430.TabIndex = 32
        Me.Label430.Text = "470 - Irpef trattenuta dal sostituto successivamente alle op. di cong."
        Me.Label430.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label429
        '
        Me.Label429.BackColor = System.Drawing.Color.Transparent
        Me.Label429.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label429.Location = New System.Drawing.Point(657, 118)
        Me.Label429.Name = "Label429"
        Me.Label429.Size = New System.Drawing.Size(100, 13)
        Me.Label429.TabIndex = 25
        Me.Label429.Text = "467 - eccedenza"
        Me.Label429.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label428
        '
        Me.Label428.BackColor = System.Drawing.Color.Transparent
        Me.Label428.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label428.Location = New System.Drawing.Point(590, 118)
        Me.Label428.Name = "Label428"
        Me.Label428.Size = New System.Drawing.Size(64, 13)
        Me.Label428.TabIndex = 23
        Me.Label428.Text = "466 - anno"
        Me.Label428.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label427
        '
        Me.Label427.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label427.Location = New System.Drawing.Point(591, 103)
        Me.Label427.Name = "Label427"
        Me.Label427.Size = New System.Drawing.Size(272, 13)
        Me.Label427.TabIndex = 22
        Me.Label427.Text = "                    BONUS E STOCK OPTION                    "
        Me.Label427.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label425
        '
        Me.Label425.BackColor = System.Drawing.Color.Transparent
        Me.Label425.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label425.Location = New System.Drawing.Point(454, 116)
        Me.Label425.Name = "Label425"
        Me.Label425.Size = New System.Drawing.Size(100, 13)
        Me.Label425.TabIndex = 20
        Me.Label425.Text = "465 - ammontare"
        Me.Label425.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label426
        '
        Me.Label426.BackColor = System.Drawing.Color.Transparent
        Me.Label426.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label426.Location = New System.Drawing.Point(376, 116)
        Me.Label426.Name = "Label426"
        Me.Label426.Size = New System.Drawing.Size(85, 13)
        Me.Label426.TabIndex = 18
        Me.Label426.Text = "464 - codice"
        Me.Label426.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label424
        '
        Me.Label424.BackColor = System.Drawing.Color.Transparent
        Me.Label424.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label424.Location = New System.Drawing.Point(257, 116)
        Me.Label424.Name = "Label424"
        Me.Label424.Size = New System.Drawing.Size(100, 13)
        Me.Label424.TabIndex = 16
        Me.Label424.Text = "463 - ammontare"
        Me.Label424.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label143
        '
        Me.Label143.BackColor = System.Drawing.Color.Transparent
        Me.Label143.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label143.Location = New System.Drawing.Point(179, 116)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(85, 13)
        Me.Label143.TabIndex = 14
        Me.Label143.Text = "462 - codice"
        Me.Label143.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label423
        '
        Me.Label423.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label423.Location = New System.Drawing.Point(173, 103)
        Me.Label423.Name = "Label423"
        Me.Label423.Size = New System.Drawing.Size(412, 13)
        Me.Label423.TabIndex = 13
        Me.Label423.Text = "                                                 REDDITI ESENTI                                                 "
        Me.Label423.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label422
        '
        Me.Label422.BackColor = System.Drawing.Color.Transparent
        Me.Label422.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label422.Location = New System.Drawing.Point(100, 96)
        Me.Label422.Name = "Label422"
        Me.Label422.Size = New System.Drawing.Size(70, 35)
        Me.Label422.TabIndex = 11
        Me.Label422.Text = "461 - Periodo di pensione"
        Me.Label422.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label420
        '
        Me.Label420.BackColor = System.Drawing.Color.Transparent
        Me.Label420.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label420.Location = New System.Drawing.Point(5, 105)
        Me.Label420.Name = "Label420"
        Me.Label420.Size = New System.Drawing.Size(82, 26)
        Me.Label420.TabIndex = 9
        Me.Label420.Text = "459 - Altri redditi"
        Me.Label420.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label419
        '
        Me.Label419.BackColor = System.Drawing.Color.Transparent
        Me.Label419.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label419.Location = New System.Drawing.Point(796, 26)
        Me.Label419.Name = "Label419"
        Me.Label419.Size = New System.Drawing.Size(74, 39)
        Me.Label419.TabIndex = 7
        Me.Label419.Text = "458 - Numero giorni marittimi"
        Me.Label419.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label416
        '
        Me.Label416.BackColor = System.Drawing.Color.Transparent
        Me.Label416.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label416.Location = New System.Drawing.Point(568, 39)
        Me.Label416.Name = "Label416"
        Me.Label416.Size = New System.Drawing.Size(107, 26)
        Me.Label416.TabIndex = 3
        Me.Label416.Text = "456 - Con contratto a tempo determinato"
        Me.Label416.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label417
        '
        Me.Label417.BackColor = System.Drawing.Color.Transparent
        Me.Label417.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label417.Location = New System.Drawing.Point(449, 39)
        Me.Label417.Name = "Label417"
        Me.Label417.Size = New System.Drawing.Size(107, 26)
        Me.Label417.TabIndex = 1
        Me.Label417.Text = "455 - Con contratto a tempo indeterminato"
        Me.Label417.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label418
        '
        Me.Label418.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label418.Location = New System.Drawing.Point(484, 24)
        Me.Label418.Name = "Label418"
        Me.Label418.Size = New System.Drawing.Size(244, 13)
        Me.Label418.TabIndex = 0
        Me.Label418.Text = "          REDDITO FRONTALIERI          "
        Me.Label418.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label151
        '
        Me.Label151.BackColor = System.Drawing.Color.Transparent
        Me.Label151.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label151.Location = New System.Drawing.Point(744, 159)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(65, 26)
        Me.Label151.TabIndex = 37
        Me.Label151.Text = "473 - Casi particolari"
        Me.Label151.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label148
        '
        Me.Label148.BackColor = System.Drawing.Color.Transparent
        Me.Label148.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label148.Location = New System.Drawing.Point(376, 157)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(150, 29)
        Me.Label148.TabIndex = 34
    End Sub

End Class
