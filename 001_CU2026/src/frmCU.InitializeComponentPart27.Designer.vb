Partial Class frmCU
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart27()
        CType(Me.txtDC001035.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDC001035.Properties.MaxLength = 11
        Me.txtDC001035.Properties.NullText = "0"
        Me.txtDC001035.Properties.NullValuePrompt = "0"
        Me.txtDC001035.Properties.UseMaskAsDisplayFormat = True
        Me.txtDC001035.Size = New System.Drawing.Size(100, 20)
        Me.txtDC001035.TabIndex = 149
        Me.txtDC001034.EditValue = New Decimal(0)
        Me.txtDC001034.Location = New System.Drawing.Point(260, 211)
        Me.txtDC001034.Name = "txtDC001034"
        Me.txtDC001034.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDC001034.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDC001034.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDC001034.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDC001034.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDC001034.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDC001034.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDC001034.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDC001034.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDC001034.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))

        Me.txtDC001034.Properties.MaxLength = 11
        Me.txtDC001034.Properties.NullText = "0"
        Me.txtDC001034.Properties.NullValuePrompt = "0"
        Me.txtDC001034.Properties.UseMaskAsDisplayFormat = True
        Me.txtDC001034.Size = New System.Drawing.Size(100, 20)
        Me.txtDC001034.TabIndex = 148
        Me.txtDC001033.EditValue = New Decimal(0)
        Me.txtDC001033.Location = New System.Drawing.Point(29, 211)
        Me.txtDC001033.Name = "txtDC001033"
        Me.txtDC001033.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDC001033.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDC001033.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDC001033.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDC001033.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDC001033.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDC001033.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDC001033.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDC001033.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDC001033.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))

        Me.txtDC001033.Properties.MaxLength = 11
        Me.txtDC001033.Properties.NullText = "0"
        Me.txtDC001033.Properties.NullValuePrompt = "0"
        Me.txtDC001033.Properties.UseMaskAsDisplayFormat = True
        Me.txtDC001033.Size = New System.Drawing.Size(100, 20)
        Me.txtDC001033.TabIndex = 147
        Me.txtDC001032.EditValue = New Decimal(0)
        Me.txtDC001032.Location = New System.Drawing.Point(739, 171)
        Me.txtDC001032.Name = "txtDC001032"
        Me.txtDC001032.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDC001032.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDC001032.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDC001032.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDC001032.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDC001032.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDC001032.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDC001032.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDC001032.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDC001032.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))

        Me.txtDC001032.Properties.MaxLength = 11
        Me.txtDC001032.Properties.NullText = "0"
        Me.txtDC001032.Properties.NullValuePrompt = "0"
        Me.txtDC001032.Properties.UseMaskAsDisplayFormat = True
        Me.txtDC001032.Size = New System.Drawing.Size(100, 20)
        Me.txtDC001032.TabIndex = 146
        Me.txtDC001031.EditValue = New Decimal(0)
        Me.txtDC001031.Location = New System.Drawing.Point(603, 171)
        Me.txtDC001031.Name = "txtDC001031"
        Me.txtDC001031.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDC001031.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDC001031.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDC001031.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDC001031.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDC001031.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDC001031.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDC001031.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDC001031.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDC001031.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))

        Me.txtDC001031.Properties.MaxLength = 11
        Me.txtDC001031.Properties.NullText = "0"
        Me.txtDC001031.Properties.NullValuePrompt = "0"
        Me.txtDC001031.Properties.UseMaskAsDisplayFormat = True
        Me.txtDC001031.Size = New System.Drawing.Size(100, 20)
        Me.txtDC001031.TabIndex = 145
        Me.txtDC001030.EditValue = New Decimal(0)
        Me.txtDC001030.Location = New System.Drawing.Point(435, 171)
        Me.txtDC001030.Name = "txtDC001030"
        Me.txtDC001030.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDC001030.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDC001030.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDC001030.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDC001030.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDC001030.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDC001030.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDC001030.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDC001030.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDC001030.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))

        Me.txtDC001030.Properties.MaxLength = 11
        Me.txtDC001030.Properties.NullText = "0"
        Me.txtDC001030.Properties.NullValuePrompt = "0"
        Me.txtDC001030.Properties.UseMaskAsDisplayFormat = True
        Me.txtDC001030.Size = New System.Drawing.Size(100, 20)
        Me.txtDC001030.TabIndex = 144
        Me.txtDC001029.EditValue = New Decimal(0)
        Me.txtDC001029.Location = New System.Drawing.Point(189, 171)
        Me.txtDC001029.Name = "txtDC001029"
        Me.txtDC001029.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDC001029.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDC001029.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDC001029.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDC001029.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDC001029.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDC001029.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDC001029.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDC001029.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDC001029.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))

        Me.txtDC001029.Properties.MaxLength = 11
        Me.txtDC001029.Properties.NullText = "0"
        Me.txtDC001029.Properties.NullValuePrompt = "0"
        Me.txtDC001029.Properties.UseMaskAsDisplayFormat = True
        Me.txtDC001029.Size = New System.Drawing.Size(100, 20)
        Me.txtDC001029.TabIndex = 143
        Me.txtDC001028.EditValue = New Decimal(0)
        Me.txtDC001028.Location = New System.Drawing.Point(29, 171)
        Me.txtDC001028.Name = "txtDC001028"
        Me.txtDC001028.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDC001028.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDC001028.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDC001028.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDC001028.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDC001028.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDC001028.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDC001028.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDC001028.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDC001028.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))

        Me.txtDC001028.Properties.MaxLength = 11
        Me.txtDC001028.Properties.NullText = "0"
        Me.txtDC001028.Properties.NullValuePrompt = "0"
        Me.txtDC001028.Properties.UseMaskAsDisplayFormat = True
        Me.txtDC001028.Size = New System.Drawing.Size(100, 20)
        Me.txtDC001028.TabIndex = 142
        Me.txtDC001027.EditValue = New Decimal(0)
        Me.txtDC001027.Location = New System.Drawing.Point(682, 132)
        Me.txtDC001027.Name = "txtDC001027"
        Me.txtDC001027.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDC001027.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDC001027.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDC001027.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDC001027.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDC001027.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDC001027.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDC001027.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDC001027.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDC001027.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))

        Me.txtDC001027.Properties.MaxLength = 11
        Me.txtDC001027.Properties.NullText = "0"
        Me.txtDC001027.Properties.NullValuePrompt = "0"
        Me.txtDC001027.Properties.UseMaskAsDisplayFormat = True
        Me.txtDC001027.Size = New System.Drawing.Size(100, 20)
        Me.txtDC001027.TabIndex = 141
        Me.txtDC001026.EditValue = New Decimal(0)
        Me.txtDC001026.Location = New System.Drawing.Point(517, 132)
        Me.txtDC001026.Name = "txtDC001026"
        Me.txtDC001026.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDC001026.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDC001026.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDC001026.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDC001026.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDC001026.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDC001026.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDC001026.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDC001026.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDC001026.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))

        Me.txtDC001026.Properties.MaxLength = 11
        Me.txtDC001026.Properties.NullText = "0"
        Me.txtDC001026.Properties.NullValuePrompt = "0"
        Me.txtDC001026.Properties.UseMaskAsDisplayFormat = True
        Me.txtDC001026.Size = New System.Drawing.Size(100, 20)
        Me.txtDC001026.TabIndex = 140
        Me.txtDC001025.EditValue = New Decimal(0)
        Me.txtDC001025.Location = New System.Drawing.Point(357, 132)
        Me.txtDC001025.Name = "txtDC001025"
        Me.txtDC001025.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDC001025.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDC001025.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDC001025.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDC001025.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDC001025.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDC001025.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDC001025.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDC001025.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDC001025.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))

        Me.txtDC001025.Properties.MaxLength = 11
        Me.txtDC001025.Properties.NullText = "0"
        Me.txtDC001025.Properties.NullValuePrompt = "0"
        Me.txtDC001025.Properties.UseMaskAsDisplayFormat = True
        Me.txtDC001025.Size = New System.Drawing.Size(100, 20)
        Me.txtDC001025.TabIndex = 139
        Me.txtDC001024.EditValue = New Decimal(0)
        Me.txtDC001024.Location = New System.Drawing.Point(189, 132)
        Me.txtDC001024.Name = "txtDC001024"
        Me.txtDC001024.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDC001024.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDC001024.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDC001024.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDC001024.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDC001024.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDC001024.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDC001024.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDC001024.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDC001024.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))

        Me.txtDC001024.Properties.MaxLength = 11
        Me.txtDC001024.Properties.NullText = "0"
        Me.txtDC001024.Properties.NullValuePrompt = "0"
        Me.txtDC001024.Properties.UseMaskAsDisplayFormat = True
        Me.txtDC001024.Size = New System.Drawing.Size(100, 20)
        Me.txtDC001024.TabIndex = 138
        Me.txtDC001023.EditValue = New Decimal(0)
        Me.txtDC001023.Location = New System.Drawing.Point(29, 132)
        Me.txtDC001023.Name = "txtDC001023"
        Me.txtDC001023.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDC001023.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDC001023.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDC001023.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDC001023.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDC001023.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDC001023.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDC001023.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDC001023.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDC001023.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))

        Me.txtDC001023.Properties.MaxLength = 11
        Me.txtDC001023.Properties.NullText = "0"
        Me.txtDC001023.Properties.NullValuePrompt = "0"
        Me.txtDC001023.Properties.UseMaskAsDisplayFormat = True
        Me.txtDC001023.Size = New System.Drawing.Size(100, 20)
        Me.txtDC001023.TabIndex = 137
        Me.txtDC001022.EditValue = New Decimal(0)
        Me.txtDC001022.Location = New System.Drawing.Point(682, 91)
        Me.txtDC001022.Name = "txtDC001022"
        Me.txtDC001022.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDC001022.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDC001022.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDC001022.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDC001022.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDC001022.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDC001022.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDC001022.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDC001022.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDC001022.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))

        Me.txtDC001022.Properties.MaxLength = 11
        Me.txtDC001022.Properties.NullText = "0"
        Me.txtDC001022.Properties.NullValuePrompt = "0"
        Me.txtDC001022.Properties.UseMaskAsDisplayFormat = True
        Me.txtDC001022.Size = New System.Drawing.Size(100, 20)
        Me.txtDC001022.TabIndex = 136
        Me.txtDC001021.EditValue = New Decimal(0)
        Me.txtDC001021.Location = New System.Drawing.Point(517, 91)
        Me.txtDC001021.Name = "txtDC001021"
        Me.txtDC001021.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDC001021.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDC001021.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDC001021.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDC001021.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDC001021.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDC001021.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDC001021.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDC001021.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDC001021.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))

        Me.txtDC001021.Properties.MaxLength = 11
        Me.txtDC001021.Properties.NullText = "0"
        Me.txtDC001021.Properties.NullValuePrompt = "0"
        Me.txtDC001021.Properties.UseMaskAsDisplayFormat = True
        Me.txtDC001021.Size = New System.Drawing.Size(100, 20)
        Me.txtDC001021.TabIndex = 135
        Me.txtDC001020.EditValue = New Decimal(0)
        Me.txtDC001020.Location = New System.Drawing.Point(357, 91)
        Me.txtDC001020.Name = "txtDC001020"
        Me.txtDC001020.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDC001020.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDC001020.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDC001020.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDC001020.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDC001020.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDC001020.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDC001020.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDC001020.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDC001020.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))

        Me.txtDC001020.Properties.MaxLength = 11
        Me.txtDC001020.Properties.NullText = "0"
        Me.txtDC001020.Properties.NullValuePrompt = "0"
        Me.txtDC001020.Properties.UseMaskAsDisplayFormat = True
        Me.txtDC001020.Size = New System.Drawing.Size(100, 20)
        Me.txtDC001020.TabIndex = 134
        Me.txtDC001019.EditValue = New Decimal(0)
        Me.txtDC001019.Location = New System.Drawing.Point(189, 91)
        Me.txtDC001019.Name = "txtDC001019"
        Me.txtDC001019.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDC001019.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDC001019.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDC001019.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDC001019.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDC001019.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDC001019.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDC001019.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDC001019.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDC001019.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))

        Me.txtDC001019.Properties.MaxLength = 11
        Me.txtDC001019.Properties.NullText = "0"
        Me.txtDC001019.Properties.NullValuePrompt = "0"
        Me.txtDC001019.Properties.UseMaskAsDisplayFormat = True
        Me.txtDC001019.Size = New System.Drawing.Size(100, 20)
        Me.txtDC001019.TabIndex = 133
        Me.txtDC001018.EditValue = New Decimal(0)
        Me.txtDC001018.Location = New System.Drawing.Point(29, 91)
        Me.txtDC001018.Name = "txtDC001018"
        Me.txtDC001018.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDC001018.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDC001018.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDC001018.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDC001018.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDC001018.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDC001018.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDC001018.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDC001018.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDC001018.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))

        Me.txtDC001018.Properties.MaxLength = 11
        Me.txtDC001018.Properties.NullText = "0"
        Me.txtDC001018.Properties.NullValuePrompt = "0"
        Me.txtDC001018.Properties.UseMaskAsDisplayFormat = True
        Me.txtDC001018.Size = New System.Drawing.Size(100, 20)
        Me.txtDC001018.TabIndex = 132
        '
        'txtDC001017
        '
        Me.txtDC001017.Location = New System.Drawing.Point(757, 51)
        Me.txtDC001017.Name = "txtDC001017"
        Me.txtDC001017.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDC001017.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDC001017.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDC001017.Properties.MaxLength = 4
        Me.txtDC001017.Size = New System.Drawing.Size(55, 20)
        Me.txtDC001017.TabIndex = 131
        '
        'txtDC001016
        '
        Me.txtDC001016.EditValue = "0"
        Me.txtDC001016.Location = New System.Drawing.Point(717, 50)
        Me.txtDC001016.Name = "txtDC001016"
        Me.txtDC001016.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDC001016.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDC001016.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDC001016.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "d")
        CType(Me.txtDC001016.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDC001016.Properties.MaxLength = 10
        Me.txtDC001016.Properties.NullText = "0"
        Me.txtDC001016.Properties.NullValuePrompt = "0"
        Me.txtDC001016.Properties.UseMaskAsDisplayFormat = True
        Me.txtDC001016.Size = New System.Drawing.Size(24, 20)
        Me.txtDC001016.TabIndex = 130
        '
        'txtDC001015
        '
        Me.txtDC001015.EditValue = "0"
        Me.txtDC001015.Location = New System.Drawing.Point(672, 50)
        Me.txtDC001015.Name = "txtDC001015"
        Me.txtDC001015.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDC001015.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDC001015.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDC001015.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "d")
        CType(Me.txtDC001015.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDC001015.Properties.MaxLength = 10
        Me.txtDC001015.Properties.NullText = "0"
        Me.txtDC001015.Properties.NullValuePrompt = "0"
        Me.txtDC001015.Properties.UseMaskAsDisplayFormat = True
        Me.txtDC001015.Size = New System.Drawing.Size(24, 20)
        Me.txtDC001015.TabIndex = 129
        '
        'txtDC001014
        '
        Me.txtDC001014.EditValue = "0"
        Me.txtDC001014.Location = New System.Drawing.Point(621, 50)
        Me.txtDC001014.Name = "txtDC001014"
        Me.txtDC001014.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDC001014.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDC001014.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDC001014.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "d")
        CType(Me.txtDC001014.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDC001014.Properties.MaxLength = 10
        Me.txtDC001014.Properties.NullText = "0"
        Me.txtDC001014.Properties.NullValuePrompt = "0"
        Me.txtDC001014.Properties.UseMaskAsDisplayFormat = True
        Me.txtDC001014.Size = New System.Drawing.Size(24, 20)
        Me.txtDC001014.TabIndex = 128
        '
        'txtDC001B13
        '
        Me.txtDC001B13.EditValue = "0"
        Me.txtDC001B13.Location = New System.Drawing.Point(590, 50)
        Me.txtDC001B13.Name = "txtDC001B13"
        Me.txtDC001B13.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDC001B13.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDC001B13.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDC001B13.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "d")
        CType(Me.txtDC001B13.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDC001B13.Properties.MaxLength = 10
        Me.txtDC001B13.Properties.NullText = "0"
        Me.txtDC001B13.Properties.NullValuePrompt = "0"
        Me.txtDC001B13.Properties.UseMaskAsDisplayFormat = True
        Me.txtDC001B13.Size = New System.Drawing.Size(24, 20)
        Me.txtDC001B13.TabIndex = 127
        '
        'txtDC001A13
        '
        Me.txtDC001A13.EditValue = "0"
        Me.txtDC001A13.Location = New System.Drawing.Point(567, 50)
        Me.txtDC001A13.Name = "txtDC001A13"
        Me.txtDC001A13.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDC001A13.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDC001A13.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDC001A13.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "d")
        CType(Me.txtDC001A13.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDC001A13.Properties.MaxLength = 10
        Me.txtDC001A13.Properties.NullText = "0"
        Me.txtDC001A13.Properties.NullValuePrompt = "0"
        Me.txtDC001A13.Properties.UseMaskAsDisplayFormat = True
        Me.txtDC001A13.Size = New System.Drawing.Size(24, 20)
        Me.txtDC001A13.TabIndex = 126
        '
        'txtDC001012
        '
        Me.txtDC001012.EditValue = "0"
        Me.txtDC001012.Location = New System.Drawing.Point(527, 50)
        Me.txtDC001012.Name = "txtDC001012"
        Me.txtDC001012.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDC001012.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDC001012.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDC001012.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "d")
        CType(Me.txtDC001012.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDC001012.Properties.MaxLength = 10
        Me.txtDC001012.Properties.NullText = "0"
        Me.txtDC001012.Properties.NullValuePrompt = "0"
        Me.txtDC001012.Properties.UseMaskAsDisplayFormat = True
        Me.txtDC001012.Size = New System.Drawing.Size(24, 20)
        Me.txtDC001012.TabIndex = 125
        '
        'txtDC001011
        '
        Me.txtDC001011.Location = New System.Drawing.Point(343, 50)
        Me.txtDC001011.Name = "txtDC001011"
        Me.txtDC001011.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDC001011.Properties.MaxLength = 16
        Me.txtDC001011.Size = New System.Drawing.Size(160, 20)
        Me.txtDC001011.TabIndex = 124
        '
        'txtDC001010
        '
        Me.txtDC001010.Location = New System.Drawing.Point(175, 50)
        Me.txtDC001010.Name = "txtDC001010"
        Me.txtDC001010.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDC001010.Properties.MaxLength = 16
        Me.txtDC001010.Size = New System.Drawing.Size(160, 20)
        Me.txtDC001010.TabIndex = 123
        '
        'txtDC001009
        '
        Me.txtDC001009.Location = New System.Drawing.Point(5, 50)
        Me.txtDC001009.Name = "txtDC001009"
        Me.txtDC001009.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDC001009.Properties.MaxLength = 16
        Me.txtDC001009.Size = New System.Drawing.Size(160, 20)
        Me.txtDC001009.TabIndex = 122
        '
        'Label829
        '
        Me.Label829.BackColor = System.Drawing.Color.Transparent
        Me.Label829.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label829.Location = New System.Drawing.Point(594, 194)
        Me.Label829.Name = "Label829"
        Me.Label829.Size = New System.Drawing.Size(260, 14)
        Me.Label829.TabIndex = 114
        Me.Label829.Text = "36 -Contributi ENAM tratt. a car. del lav."
        Me.Label829.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label828
        '
        Me.Label828.BackColor = System.Drawing.Color.Transparent
        Me.Label828.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label828.Location = New System.Drawing.Point(402, 194)
        Me.Label828.Name = "Label828"
        Me.Label828.Size = New System.Drawing.Size(158, 14)
        Me.Label828.TabIndex = 113
        Me.Label828.Text = "35 -Contributi ENAM dovuti"
        Me.Label828.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label698
        '
        Me.Label698.AutoSize = True
        Me.Label698.Location = New System.Drawing.Point(167, 336)
        Me.Label698.Name = "Label698"
        Me.Label698.Size = New System.Drawing.Size(147, 13)
        Me.Label698.TabIndex = 120
        Me.Label698.Text = "43 - Cod.fiscale per denuncia"
        '
        'Label699
        '
        Me.Label699.BackColor = System.Drawing.Color.Transparent
        Me.Label699.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label699.Location = New System.Drawing.Point(333, 333)
        Me.Label699.Name = "Label699"
        Me.Label699.Size = New System.Drawing.Size(404, 16)
        Me.Label699.TabIndex = 121
        Me.Label699.Text = "44 - Periodi retributivi per denuncia"
        Me.Label699.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label673
        '
        Me.Label673.BackColor = System.Drawing.Color.Transparent
        Me.Label673.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label673.Location = New System.Drawing.Point(3, 336)
        Me.Label673.Name = "Label673"
        Me.Label673.Size = New System.Drawing.Size(158, 13)
        Me.Label673.TabIndex = 119
        Me.Label673.Text = "42 - Imponibile conguaglio"
        Me.Label673.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label671
        '
        Me.Label671.AutoSize = True
        Me.Label671.Location = New System.Drawing.Point(502, 294)
        Me.Label671.Name = "Label671"
        Me.Label671.Size = New System.Drawing.Size(148, 13)
        Me.Label671.TabIndex = 118
        Me.Label671.Text = "41 - Codice fiscale conguaglio"
        '
        'Label670
        '
        Me.Label670.AutoSize = True
        Me.Label670.Location = New System.Drawing.Point(563, 252)
        Me.Label670.Name = "Label670"
        Me.Label670.Size = New System.Drawing.Size(174, 13)
        Me.Label670.TabIndex = 116
        Me.Label670.Text = "39 - Cod.fiscale soggetto denuncia"
        '
        'Label669
        '
        Me.Label669.BackColor = System.Drawing.Color.Transparent
        Me.Label669.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label669.Location = New System.Drawing.Point(238, 194)
        Me.Label669.Name = "Label669"
        Me.Label669.Size = New System.Drawing.Size(158, 14)
        Me.Label669.TabIndex = 112
        Me.Label669.Text = "34 -Imponibile ENAM"
        Me.Label669.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label668
        '
        Me.Label668.BackColor = System.Drawing.Color.Transparent
        Me.Label668.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label668.Location = New System.Drawing.Point(2, 194)
        Me.Label668.Name = "Label668"
        Me.Label668.Size = New System.Drawing.Size(224, 14)
        Me.Label668.TabIndex = 111
        Me.Label668.Text = "33  - Contributi ENPDEP a car. del lav. tratt."
        Me.Label668.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label667
        '
        Me.Label667.BackColor = System.Drawing.Color.Transparent
        Me.Label667.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label667.Location = New System.Drawing.Point(709, 155)
        Me.Label667.Name = "Label667"
        Me.Label667.Size = New System.Drawing.Size(158, 14)
        Me.Label667.TabIndex = 110
        Me.Label667.Text = "32 - Contributi ENPDEP dovuti"
        Me.Label667.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label253
        '
        Me.Label253.BackColor = System.Drawing.Color.Transparent
        Me.Label253.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label253.Location = New System.Drawing.Point(652, 114)
        Me.Label253.Name = "Label253"
        Me.Label253.Size = New System.Drawing.Size(158, 15)
        Me.Label253.TabIndex = 105
        Me.Label253.Text = "27 - Contr. TFR ult. elementi"
        Me.Label253.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label666
        '
        Me.Label666.BackColor = System.Drawing.Color.Transparent
        Me.Label666.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label666.Location = New System.Drawing.Point(581, 155)
        Me.Label666.Name = "Label666"
        Me.Label666.Size = New System.Drawing.Size(122, 14)
        Me.Label666.TabIndex = 109
        Me.Label666.Text = "31 - Imponibile ENPDEP"
        Me.Label666.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label254
        '
        Me.Label254.BackColor = System.Drawing.Color.Transparent
        Me.Label254.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label254.Location = New System.Drawing.Point(497, 114)
        Me.Label254.Name = "Label254"
        Me.Label254.Size = New System.Drawing.Size(152, 15)
        Me.Label254.TabIndex = 104
        Me.Label254.Text = "26 - Impon. TFR ult. elementi"
        Me.Label254.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label665
        '
        Me.Label665.BackColor = System.Drawing.Color.Transparent
        Me.Label665.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label665.Location = New System.Drawing.Point(376, 155)
        Me.Label665.Name = "Label665"
        Me.Label665.Size = New System.Drawing.Size(199, 14)
        Me.Label665.TabIndex = 108
        Me.Label665.Text = "30 - Contr. Gest. cred. trat. a car. del lav."
        Me.Label665.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label255
        '
        Me.Label255.BackColor = System.Drawing.Color.Transparent
        Me.Label255.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label255.Location = New System.Drawing.Point(342, 114)
        Me.Label255.Name = "Label255"
        Me.Label255.Size = New System.Drawing.Size(152, 15)
        Me.Label255.TabIndex = 103
        Me.Label255.Text = "25 - Contr. TFR dovuti"
        Me.Label255.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label664
        '
        Me.Label664.BackColor = System.Drawing.Color.Transparent
        Me.Label664.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label664.Location = New System.Drawing.Point(168, 155)
        Me.Label664.Name = "Label664"
        Me.Label664.Size = New System.Drawing.Size(202, 14)
        Me.Label664.TabIndex = 107
    End Sub
End Class
