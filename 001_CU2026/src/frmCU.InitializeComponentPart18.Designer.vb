Partial Class frmCU
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart18()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCU))
        CType(txtDB001552.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(txtDB001552.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(txtDB001552.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(txtDB001552.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(txtDB001552.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(txtDB001552.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001552.Properties.MaxLength = 11
        Me.txtDB001552.Properties.NullText = "0"
        Me.txtDB001552.Properties.NullValuePrompt = "0"
        Me.txtDB001552.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001552.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001552.TabIndex = 40
        Me.txtDB001551.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001551.Location = New System.Drawing.Point(854, 163)
        Me.txtDB001551.Name = "txtDB001551"
        Me.txtDB001551.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001551.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001551.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001551.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001551.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001551.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001551.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001551.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001551.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB001551.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001551.Properties.MaxLength = 11
        Me.txtDB001551.Properties.NullText = "0"
        Me.txtDB001551.Properties.NullValuePrompt = "0"
        Me.txtDB001551.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001551.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001551.TabIndex = 38
        Me.txtDB001550.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001550.Location = New System.Drawing.Point(654, 163)
        Me.txtDB001550.Name = "txtDB001550"
        Me.txtDB001550.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001550.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001550.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001550.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001550.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001550.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001550.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001550.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001550.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB001550.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001550.Properties.MaxLength = 11
        Me.txtDB001550.Properties.NullText = "0"
        Me.txtDB001550.Properties.NullValuePrompt = "0"
        Me.txtDB001550.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001550.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001550.TabIndex = 36
        Me.txtDB001549.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001549.Location = New System.Drawing.Point(500, 163)
        Me.txtDB001549.Name = "txtDB001549"
        Me.txtDB001549.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001549.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001549.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001549.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001549.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001549.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001549.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001549.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001549.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB001549.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001549.Properties.MaxLength = 11
        Me.txtDB001549.Properties.NullText = "0"
        Me.txtDB001549.Properties.NullValuePrompt = "0"
        Me.txtDB001549.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001549.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001549.TabIndex = 34
        Me.txtDB001548.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001548.Location = New System.Drawing.Point(346, 164)
        Me.txtDB001548.Name = "txtDB001548"
        Me.txtDB001548.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001548.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001548.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001548.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001548.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001548.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001548.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001548.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001548.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB001548.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001548.Properties.MaxLength = 11
        Me.txtDB001548.Properties.NullText = "0"
        Me.txtDB001548.Properties.NullValuePrompt = "0"
        Me.txtDB001548.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001548.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001548.TabIndex = 32
        Me.txtDB001547.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001547.Location = New System.Drawing.Point(186, 164)
        Me.txtDB001547.Name = "txtDB001547"
        Me.txtDB001547.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001547.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001547.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001547.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001547.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001547.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001547.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001547.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001547.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB001547.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001547.Properties.MaxLength = 11
        Me.txtDB001547.Properties.NullText = "0"
        Me.txtDB001547.Properties.NullValuePrompt = "0"
        Me.txtDB001547.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001547.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001547.TabIndex = 30
        Me.txtDB001546.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001546.Location = New System.Drawing.Point(29, 164)
        Me.txtDB001546.Name = "txtDB001546"
        Me.txtDB001546.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001546.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001546.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001546.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001546.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001546.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001546.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001546.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001546.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB001546.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001546.Properties.MaxLength = 11
        Me.txtDB001546.Properties.NullText = "0"
        Me.txtDB001546.Properties.NullValuePrompt = "0"
        Me.txtDB001546.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001546.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001546.TabIndex = 28
        Me.txtDB001545.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001545.Location = New System.Drawing.Point(971, 114)
        Me.txtDB001545.Name = "txtDB001545"
        Me.txtDB001545.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001545.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001545.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001545.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001545.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001545.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001545.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001545.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001545.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB001545.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001545.Properties.MaxLength = 11
        Me.txtDB001545.Properties.NullText = "0"
        Me.txtDB001545.Properties.NullValuePrompt = "0"
        Me.txtDB001545.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001545.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001545.TabIndex = 26
        Me.txtDB001543.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001543.Location = New System.Drawing.Point(663, 114)
        Me.txtDB001543.Name = "txtDB001543"
        Me.txtDB001543.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001543.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001543.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001543.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001543.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001543.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001543.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001543.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001543.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB001543.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001543.Properties.MaxLength = 11
        Me.txtDB001543.Properties.NullText = "0"
        Me.txtDB001543.Properties.NullValuePrompt = "0"
        Me.txtDB001543.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001543.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001543.TabIndex = 24
        Me.txtDB001542.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001542.Location = New System.Drawing.Point(503, 114)
        Me.txtDB001542.Name = "txtDB001542"
        Me.txtDB001542.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001542.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001542.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001542.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001542.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001542.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001542.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001542.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001542.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB001542.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001542.Properties.MaxLength = 11
        Me.txtDB001542.Properties.NullText = "0"
        Me.txtDB001542.Properties.NullValuePrompt = "0"
        Me.txtDB001542.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001542.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001542.TabIndex = 22
        Me.txtDB001541.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001541.Location = New System.Drawing.Point(346, 114)
        Me.txtDB001541.Name = "txtDB001541"
        Me.txtDB001541.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001541.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001541.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001541.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001541.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001541.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001541.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001541.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001541.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB001541.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001541.Properties.MaxLength = 11
        Me.txtDB001541.Properties.NullText = "0"
        Me.txtDB001541.Properties.NullValuePrompt = "0"
        Me.txtDB001541.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001541.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001541.TabIndex = 20
        Me.cmbDB001538.Location = New System.Drawing.Point(1020, 62)
        Me.cmbDB001538.Name = "cmbDB001538"
        Me.cmbDB001538.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbDB001538.Size = New System.Drawing.Size(206, 20)
        Me.cmbDB001538.TabIndex = 14
        Me.txtDB001537.Location = New System.Drawing.Point(854, 62)
        Me.txtDB001537.Name = "txtDB001537"
        Me.txtDB001537.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001537.Properties.MaxLength = 16
        Me.txtDB001537.Size = New System.Drawing.Size(160, 20)
        Me.txtDB001537.TabIndex = 12
        Me.txtDB001540.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001540.Location = New System.Drawing.Point(189, 114)
        Me.txtDB001540.Name = "txtDB001540"
        Me.txtDB001540.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001540.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001540.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001540.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001540.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001540.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001540.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001540.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001540.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB001540.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001540.Properties.MaxLength = 11
        Me.txtDB001540.Properties.NullText = "0"
        Me.txtDB001540.Properties.NullValuePrompt = "0"
        Me.txtDB001540.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001540.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001540.TabIndex = 18
        Me.txtDB001539.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001539.Location = New System.Drawing.Point(35, 114)
        Me.txtDB001539.Name = "txtDB001539"
        Me.txtDB001539.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001539.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001539.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001539.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001539.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001539.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001539.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001539.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001539.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB001539.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001539.Properties.MaxLength = 11
        Me.txtDB001539.Properties.NullText = "0"
        Me.txtDB001539.Properties.NullValuePrompt = "0"
        Me.txtDB001539.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001539.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001539.TabIndex = 16
        Me.txtDB001535.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001535.Location = New System.Drawing.Point(590, 62)
        Me.txtDB001535.Name = "txtDB001535"
        Me.txtDB001535.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001535.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001535.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001535.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001535.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001535.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001535.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001535.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001535.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB001535.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001535.Properties.MaxLength = 11
        Me.txtDB001535.Properties.NullText = "0"
        Me.txtDB001535.Properties.NullValuePrompt = "0"
        Me.txtDB001535.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001535.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001535.TabIndex = 10
        Me.txtDB001534.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001534.Location = New System.Drawing.Point(446, 62)
        Me.txtDB001534.Name = "txtDB001534"
        Me.txtDB001534.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001534.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001534.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001534.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001534.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001534.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001534.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001534.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001534.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB001534.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001534.Properties.MaxLength = 11
        Me.txtDB001534.Properties.NullText = "0"
        Me.txtDB001534.Properties.NullValuePrompt = "0"
        Me.txtDB001534.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001534.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001534.TabIndex = 8
        Me.txtDB001533.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001533.Location = New System.Drawing.Point(303, 64)
        Me.txtDB001533.Name = "txtDB001533"
        Me.txtDB001533.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001533.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001533.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001533.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001533.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001533.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001533.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001533.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001533.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB001533.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001533.Properties.MaxLength = 11
        Me.txtDB001533.Properties.NullText = "0"
        Me.txtDB001533.Properties.NullValuePrompt = "0"
        Me.txtDB001533.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001533.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001533.TabIndex = 6
        Me.txtDB001532.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001532.Location = New System.Drawing.Point(159, 64)
        Me.txtDB001532.Name = "txtDB001532"
        Me.txtDB001532.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001532.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001532.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001532.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001532.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001532.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001532.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001532.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001532.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB001532.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001532.Properties.MaxLength = 11
        Me.txtDB001532.Properties.NullText = "0"
        Me.txtDB001532.Properties.NullValuePrompt = "0"
        Me.txtDB001532.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001532.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001532.TabIndex = 4
        Me.txtDB001531.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001531.Location = New System.Drawing.Point(18, 64)
        Me.txtDB001531.Name = "txtDB001531"
        Me.txtDB001531.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001531.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001531.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001531.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001531.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001531.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001531.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001531.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001531.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB001531.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001531.Properties.MaxLength = 11
        Me.txtDB001531.Properties.NullText = "0"
        Me.txtDB001531.Properties.NullValuePrompt = "0"
        Me.txtDB001531.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001531.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001531.TabIndex = 2
        Me.Label495.BackColor = System.Drawing.Color.Transparent
        Me.Label495.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label495.Location = New System.Drawing.Point(285, 222)
        Me.Label495.Name = "Label495"
        Me.Label495.Size = New System.Drawing.Size(100, 13)
        Me.Label495.TabIndex = 48
        Me.Label495.Text = "556 - ammontare"
        Me.Label495.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label496.BackColor = System.Drawing.Color.Transparent
        Me.Label496.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label496.Location = New System.Drawing.Point(207, 222)
        Me.Label496.Name = "Label496"
        Me.Label496.Size = New System.Drawing.Size(85, 13)
        Me.Label496.TabIndex = 46
        Me.Label496.Text = "555 - codice"
        Me.Label496.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label497.BackColor = System.Drawing.Color.Transparent
        Me.Label497.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label497.Location = New System.Drawing.Point(88, 222)
        Me.Label497.Name = "Label497"
        Me.Label497.Size = New System.Drawing.Size(100, 13)
        Me.Label497.TabIndex = 44
        Me.Label497.Text = "554 - ammontare"
        Me.Label497.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label498.BackColor = System.Drawing.Color.Transparent
        Me.Label498.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label498.Location = New System.Drawing.Point(10, 222)
        Me.Label498.Name = "Label498"
        Me.Label498.Size = New System.Drawing.Size(85, 13)
        Me.Label498.TabIndex = 42
        Me.Label498.Text = "553 - codice"
        Me.Label498.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label494.BackColor = System.Drawing.Color.Transparent
        Me.Label494.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label494.Location = New System.Drawing.Point(980, 135)
        Me.Label494.Name = "Label494"
        Me.Label494.Size = New System.Drawing.Size(152, 27)
        Me.Label494.TabIndex = 39
        Me.Label494.Text = "552 - Addizionale comunale a saldo sospesa"
        Me.Label494.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label493.BackColor = System.Drawing.Color.Transparent
        Me.Label493.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label493.Location = New System.Drawing.Point(825, 135)
        Me.Label493.Name = "Label493"
        Me.Label493.Size = New System.Drawing.Size(152, 27)
        Me.Label493.TabIndex = 37
        Me.Label493.Text = "551 - Addizionale comunale in acconto sospesa"
        Me.Label493.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label492.BackColor = System.Drawing.Color.Transparent
        Me.Label492.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label492.Location = New System.Drawing.Point(324, 88)
        Me.Label492.Name = "Label492"
        Me.Label492.Size = New System.Drawing.Size(152, 27)
        Me.Label492.TabIndex = 19
        Me.Label492.Text = "541 - Reddito conguagliato già compreso nel punto 3"
        Me.Label492.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label491.AutoSize = True
        Me.Label491.Location = New System.Drawing.Point(1019, 49)
        Me.Label491.Name = "Label491"
        Me.Label491.Size = New System.Drawing.Size(65, 13)
        Me.Label491.TabIndex = 13
        Me.Label491.Text = "538 - Causa"
        Me.Label452.BackColor = System.Drawing.Color.Transparent
        Me.Label452.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label452.Location = New System.Drawing.Point(144, 36)
        Me.Label452.Name = "Label452"
        Me.Label452.Size = New System.Drawing.Size(135, 27)
        Me.Label452.TabIndex = 3
        Me.Label452.Text = "532 - Tot. redd. conguagl. già compr. nel punto 2"
        Me.Label452.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label457.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label457.Location = New System.Drawing.Point(423, 187)
        Me.Label457.Name = "Label457"
        Me.Label457.Size = New System.Drawing.Size(307, 17)
        Me.Label457.TabIndex = 50
        Me.Label457.Text = "REDDITI LAVORO SPORTIVO A TEMPO INDETERMINATO"
        Me.Label457.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label461.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label461.Location = New System.Drawing.Point(10, 208)
        Me.Label461.Name = "Label461"
        Me.Label461.Size = New System.Drawing.Size(391, 14)
        Me.Label461.TabIndex = 41
        Me.Label461.Text = "                                            REDDITI ESENTI                                                       "
        Me.Label461.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label462.BackColor = System.Drawing.Color.Transparent
        Me.Label462.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label462.Location = New System.Drawing.Point(317, 137)
        Me.Label462.Name = "Label462"
        Me.Label462.Size = New System.Drawing.Size(152, 27)
        Me.Label462.TabIndex = 31
        Me.Label462.Text = "548 - Addizionale comunale saldo 2024"
        Me.Label462.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label463.BackColor = System.Drawing.Color.Transparent
        Me.Label463.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label463.Location = New System.Drawing.Point(156, 137)
        Me.Label463.Name = "Label463"
        Me.Label463.Size = New System.Drawing.Size(152, 27)
        Me.Label463.TabIndex = 29
        Me.Label463.Text = "547 - Addizionale comunale acconto 2024"
        Me.Label463.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label464.BackColor = System.Drawing.Color.Transparent
        Me.Label464.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label464.Location = New System.Drawing.Point(7, 137)
        Me.Label464.Name = "Label464"
        Me.Label464.Size = New System.Drawing.Size(152, 27)
        Me.Label464.TabIndex = 27
        Me.Label464.Text = "546 - Addizionale regionale"
        Me.Label464.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label465.BackColor = System.Drawing.Color.Transparent
        Me.Label465.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label465.Location = New System.Drawing.Point(636, 139)
        Me.Label465.Name = "Label465"
        Me.Label465.Size = New System.Drawing.Size(197, 25)
        Me.Label465.TabIndex = 35
        Me.Label465.Text = "550 - Addizionale regionale sospesa"
        Me.Label465.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label466.BackColor = System.Drawing.Color.Transparent
        Me.Label466.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label466.Location = New System.Drawing.Point(943, 87)
        Me.Label466.Name = "Label466"
        Me.Label466.Size = New System.Drawing.Size(152, 27)
        Me.Label466.TabIndex = 25
        Me.Label466.Text = "545 - Ritenute"
        Me.Label466.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label467.BackColor = System.Drawing.Color.Transparent
        Me.Label467.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label467.Location = New System.Drawing.Point(481, 139)
        Me.Label467.Name = "Label467"
        Me.Label467.Size = New System.Drawing.Size(152, 21)
        Me.Label467.TabIndex = 33
        Me.Label467.Text = "549 - Ritenute sospese"
        Me.Label467.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label468.BackColor = System.Drawing.Color.Transparent
        Me.Label468.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label468.Location = New System.Drawing.Point(634, 88)
        Me.Label468.Name = "Label468"
        Me.Label468.Size = New System.Drawing.Size(152, 27)
        Me.Label468.TabIndex = 23
        Me.Label468.Text = "543 - Reddito conguagliato già compreso nel punto 5"
        Me.Label468.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label469.BackColor = System.Drawing.Color.Transparent
        Me.Label469.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label469.Location = New System.Drawing.Point(479, 88)
        Me.Label469.Name = "Label469"
        Me.Label469.Size = New System.Drawing.Size(152, 27)
        Me.Label469.TabIndex = 21
        Me.Label469.Text = "542 - Reddito conguagliato già compreso nel punto 4"
        Me.Label469.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label470.BackColor = System.Drawing.Color.Transparent
        Me.Label470.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label470.Location = New System.Drawing.Point(162, 87)
        Me.Label470.Name = "Label470"
        Me.Label470.Size = New System.Drawing.Size(152, 27)
        Me.Label470.TabIndex = 17
        Me.Label470.Text = "540 - Reddito conguagliato già compreso nel punto 2"
        Me.Label470.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label471.BackColor = System.Drawing.Color.Transparent
        Me.Label471.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label471.Location = New System.Drawing.Point(7, 87)
        Me.Label471.Name = "Label471"
        Me.Label471.Size = New System.Drawing.Size(152, 27)
        Me.Label471.TabIndex = 15
        Me.Label471.Text = "539 - Reddito conguagliato già compreso nel punto 1"
        Me.Label471.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label472.AutoSize = True
        Me.Label472.Location = New System.Drawing.Point(864, 49)
        Me.Label472.Name = "Label472"
        Me.Label472.Size = New System.Drawing.Size(100, 13)
        Me.Label472.TabIndex = 11
        Me.Label472.Text = "537 - Codice fiscale"
        Me.Label473.BackColor = System.Drawing.Color.Transparent
        Me.Label473.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label473.Location = New System.Drawing.Point(573, 36)
        Me.Label473.Name = "Label473"
        Me.Label473.Size = New System.Drawing.Size(131, 27)
        Me.Label473.TabIndex = 9
        Me.Label473.Text = "535 - Tot. redd. conguagl. già compr. nel punto 5"
        Me.Label473.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label474.BackColor = System.Drawing.Color.Transparent
        Me.Label474.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label474.Location = New System.Drawing.Point(429, 36)
        Me.Label474.Name = "Label474"
        Me.Label474.Size = New System.Drawing.Size(141, 27)
        Me.Label474.TabIndex = 7
        Me.Label474.Text = "534 - Tot. redd. conguagl. già compr. nel punto 4"
        Me.Label474.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label475.BackColor = System.Drawing.Color.Transparent
        Me.Label475.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label475.Location = New System.Drawing.Point(285, 36)
        Me.Label475.Name = "Label475"
        Me.Label475.Size = New System.Drawing.Size(138, 27)
        Me.Label475.TabIndex = 5
        Me.Label475.Text = "533 - Tot. redd. conguagl. già compr. nel punto 3"
        Me.Label475.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label476.BackColor = System.Drawing.Color.Transparent
        Me.Label476.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label476.Location = New System.Drawing.Point(7, 36)
        Me.Label476.Name = "Label476"
        Me.Label476.Size = New System.Drawing.Size(131, 27)
        Me.Label476.TabIndex = 1
        Me.Label476.Text = "531 - Tot. redd. conguagl. già compr. nel punto 1"
        Me.Label476.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label477.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label477.Location = New System.Drawing.Point(7, 23)
        Me.Label477.Name = "Label477"
        Me.Label477.Size = New System.Drawing.Size(797, 13)
        Me.Label477.TabIndex = 0
        Me.Label477.Text = resources.GetString("Label477.Text")
        Me.Label477.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.GroupControl21.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl21.Controls.Add(Me.txtDB001526)
        Me.GroupControl21.Controls.Add(Me.txtDB001525)
        Me.GroupControl21.Controls.Add(Me.txtDB001519)
        Me.GroupControl21.Controls.Add(Me.txtDB001524)
        Me.GroupControl21.Controls.Add(Me.txtDB001523)
        Me.GroupControl21.Controls.Add(Me.txtDB001522)
        Me.GroupControl21.Controls.Add(Me.txtDB001521)
        Me.GroupControl21.Controls.Add(Me.txtDB001520)
        Me.GroupControl21.Controls.Add(Me.txtDB001516)
        Me.GroupControl21.Controls.Add(Me.txtDB001515)
        Me.GroupControl21.Controls.Add(Me.txtDB001514)
        Me.GroupControl21.Controls.Add(Me.txtDB001513)
        Me.GroupControl21.Controls.Add(Me.txtDB001512)
        Me.GroupControl21.Controls.Add(Me.txtDB001511)
        Me.GroupControl21.Controls.Add(Me.Label153)
        Me.GroupControl21.Controls.Add(Me.Label152)
        Me.GroupControl21.Controls.Add(Me.Label141)
        Me.GroupControl21.Controls.Add(Me.Label450)
        Me.GroupControl21.Controls.Add(Me.Label449)
    End Sub

End Class
