Partial Class frmCU
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata mediante Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        CType(Me.txtDB001111.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001111.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001111.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001111.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001111.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001111.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB001111.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001111.Properties.MaxLength = 11
        Me.txtDB001111.Properties.NullText = "0"
        Me.txtDB001111.Properties.NullValuePrompt = "0"
        Me.txtDB001111.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001111.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001111.TabIndex = 54
        Me.txtDB001102.EditValue = New Decimal(0)
        Me.txtDB001102.Location = New System.Drawing.Point(162, 325)
        Me.txtDB001102.Name = "txtDB001102"
        Me.txtDB001102.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001102.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001102.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001102.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001102.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001102.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001102.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001102.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001102.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB001102.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001102.Properties.MaxLength = 11
        Me.txtDB001102.Properties.NullText = "0"
        Me.txtDB001102.Properties.NullValuePrompt = "0"
        Me.txtDB001102.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001102.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001102.TabIndex = 51
        Me.txtDB001101.EditValue = New Decimal(0)
        Me.txtDB001101.Location = New System.Drawing.Point(5, 323)
        Me.txtDB001101.Name = "txtDB001101"
        Me.txtDB001101.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001101.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001101.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001101.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001101.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001101.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001101.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001101.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001101.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB001101.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001101.Properties.MaxLength = 11
        Me.txtDB001101.Properties.NullText = "0"
        Me.txtDB001101.Properties.NullValuePrompt = "0"
        Me.txtDB001101.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001101.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001101.TabIndex = 49
        Me.txtDB001094.EditValue = New Decimal(0)
        Me.txtDB001094.Location = New System.Drawing.Point(470, 265)
        Me.txtDB001094.Name = "txtDB001094"
        Me.txtDB001094.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001094.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001094.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001094.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001094.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001094.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001094.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001094.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001094.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB001094.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001094.Properties.MaxLength = 11
        Me.txtDB001094.Properties.NullText = "0"
        Me.txtDB001094.Properties.NullValuePrompt = "0"
        Me.txtDB001094.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001094.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001094.TabIndex = 46
        Me.txtDB001093.EditValue = New Decimal(0)
        Me.txtDB001093.Location = New System.Drawing.Point(317, 265)
        Me.txtDB001093.Name = "txtDB001093"
        Me.txtDB001093.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001093.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001093.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001093.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001093.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001093.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001093.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001093.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001093.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB001093.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001093.Properties.MaxLength = 11
        Me.txtDB001093.Properties.NullText = "0"
        Me.txtDB001093.Properties.NullValuePrompt = "0"
        Me.txtDB001093.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001093.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001093.TabIndex = 44
        Me.txtDB001092.EditValue = New Decimal(0)
        Me.txtDB001092.Location = New System.Drawing.Point(162, 265)
        Me.txtDB001092.Name = "txtDB001092"
        Me.txtDB001092.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001092.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001092.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001092.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001092.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001092.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001092.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001092.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001092.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB001092.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001092.Properties.MaxLength = 11
        Me.txtDB001092.Properties.NullText = "0"
        Me.txtDB001092.Properties.NullValuePrompt = "0"
        Me.txtDB001092.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001092.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001092.TabIndex = 42
        Me.txtDB001091.EditValue = New Decimal(0)
        Me.txtDB001091.Location = New System.Drawing.Point(5, 263)
        Me.txtDB001091.Name = "txtDB001091"
        Me.txtDB001091.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001091.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001091.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001091.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001091.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001091.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001091.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001091.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001091.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB001091.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001091.Properties.MaxLength = 11
        Me.txtDB001091.Properties.NullText = "0"
        Me.txtDB001091.Properties.NullValuePrompt = "0"
        Me.txtDB001091.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001091.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001091.TabIndex = 40
        Me.txtDB001085.EditValue = ""
        Me.txtDB001085.Location = New System.Drawing.Point(656, 205)
        Me.txtDB001085.Name = "txtDB001085"
        Me.txtDB001085.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001085.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDB001085.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001085.Properties.MaxLength = 99
        Me.txtDB001085.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001085.Size = New System.Drawing.Size(50, 20)
        Me.txtDB001085.TabIndex = 37
        Me.txtDB001084.EditValue = New Decimal(0)
        Me.txtDB001084.Location = New System.Drawing.Point(470, 205)
        Me.txtDB001084.Name = "txtDB001084"
        Me.txtDB001084.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001084.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001084.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001084.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001084.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001084.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001084.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001084.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001084.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB001084.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001084.Properties.MaxLength = 11
        Me.txtDB001084.Properties.NullText = "0"
        Me.txtDB001084.Properties.NullValuePrompt = "0"
        Me.txtDB001084.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001084.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001084.TabIndex = 35
        Me.txtDB001083.EditValue = New Decimal(0)
        Me.txtDB001083.Location = New System.Drawing.Point(317, 205)
        Me.txtDB001083.Name = "txtDB001083"
        Me.txtDB001083.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001083.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001083.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001083.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001083.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001083.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001083.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001083.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001083.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB001083.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001083.Properties.MaxLength = 11
        Me.txtDB001083.Properties.NullText = "0"
        Me.txtDB001083.Properties.NullValuePrompt = "0"
        Me.txtDB001083.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001083.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001083.TabIndex = 33
        Me.txtDB001082.EditValue = New Decimal(0)
        Me.txtDB001082.Location = New System.Drawing.Point(162, 205)
        Me.txtDB001082.Name = "txtDB001082"
        Me.txtDB001082.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001082.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001082.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001082.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001082.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001082.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001082.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001082.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001082.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB001082.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001082.Properties.MaxLength = 11
        Me.txtDB001082.Properties.NullText = "0"
        Me.txtDB001082.Properties.NullValuePrompt = "0"
        Me.txtDB001082.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001082.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001082.TabIndex = 31
        Me.txtDB001081.EditValue = New Decimal(0)
        Me.txtDB001081.Location = New System.Drawing.Point(5, 203)
        Me.txtDB001081.Name = "txtDB001081"
        Me.txtDB001081.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001081.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001081.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001081.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001081.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001081.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001081.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001081.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001081.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB001081.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001081.Properties.MaxLength = 11
        Me.txtDB001081.Properties.NullText = "0"
        Me.txtDB001081.Properties.NullValuePrompt = "0"
        Me.txtDB001081.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001081.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001081.TabIndex = 29
        Me.txtDB001075.EditValue = "0"
        Me.txtDB001075.Location = New System.Drawing.Point(656, 147)
        Me.txtDB001075.Name = "txtDB001075"
        Me.txtDB001075.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001075.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDB001075.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001075.Properties.MaxLength = 99
        Me.txtDB001075.Properties.NullText = "0"
        Me.txtDB001075.Properties.NullValuePrompt = "0"
        Me.txtDB001075.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001075.Size = New System.Drawing.Size(50, 20)
        Me.txtDB001075.TabIndex = 26
        Me.txtDB001074.EditValue = New Decimal(0)
        Me.txtDB001074.Location = New System.Drawing.Point(470, 147)
        Me.txtDB001074.Name = "txtDB001074"
        Me.txtDB001074.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001074.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001074.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001074.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001074.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001074.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001074.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001074.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001074.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB001074.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001074.Properties.MaxLength = 11
        Me.txtDB001074.Properties.NullText = "0"
        Me.txtDB001074.Properties.NullValuePrompt = "0"
        Me.txtDB001074.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001074.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001074.TabIndex = 24
        Me.txtDB001073.EditValue = New Decimal(0)
        Me.txtDB001073.Location = New System.Drawing.Point(317, 147)
        Me.txtDB001073.Name = "txtDB001073"
        Me.txtDB001073.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001073.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001073.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001073.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001073.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001073.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001073.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001073.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001073.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB001073.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001073.Properties.MaxLength = 11
        Me.txtDB001073.Properties.NullText = "0"
        Me.txtDB001073.Properties.NullValuePrompt = "0"
        Me.txtDB001073.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001073.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001073.TabIndex = 22
        Me.txtDB001072.EditValue = New Decimal(0)
        Me.txtDB001072.Location = New System.Drawing.Point(162, 147)
        Me.txtDB001072.Name = "txtDB001072"
        Me.txtDB001072.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001072.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001072.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001072.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001072.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001072.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001072.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001072.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001072.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB001072.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001072.Properties.MaxLength = 11
        Me.txtDB001072.Properties.NullText = "0"
        Me.txtDB001072.Properties.NullValuePrompt = "0"
        Me.txtDB001072.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001072.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001072.TabIndex = 20
        Me.txtDB001071.EditValue = New Decimal(0)
        Me.txtDB001071.Location = New System.Drawing.Point(5, 147)
        Me.txtDB001071.Name = "txtDB001071"
        Me.txtDB001071.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001071.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001071.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001071.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001071.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001071.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001071.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001071.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001071.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB001071.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001071.Properties.MaxLength = 11
        Me.txtDB001071.Properties.NullText = "0"
        Me.txtDB001071.Properties.NullValuePrompt = "0"
        Me.txtDB001071.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001071.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001071.TabIndex = 18
        Me.txtDB001064.EditValue = New Decimal(0)
        Me.txtDB001064.Location = New System.Drawing.Point(470, 89)
        Me.txtDB001064.Name = "txtDB001064"
        Me.txtDB001064.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001064.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001064.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001064.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001064.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001064.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001064.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001064.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001064.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB001064.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001064.Properties.MaxLength = 11
        Me.txtDB001064.Properties.NullText = "0"
        Me.txtDB001064.Properties.NullValuePrompt = "0"
        Me.txtDB001064.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001064.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001064.TabIndex = 15
        Me.txtDB001063.EditValue = New Decimal(0)
        Me.txtDB001063.Location = New System.Drawing.Point(317, 89)
        Me.txtDB001063.Name = "txtDB001063"
        Me.txtDB001063.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001063.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001063.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001063.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001063.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001063.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001063.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001063.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001063.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB001063.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001063.Properties.MaxLength = 11
        Me.txtDB001063.Properties.NullText = "0"
        Me.txtDB001063.Properties.NullValuePrompt = "0"
        Me.txtDB001063.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001063.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001063.TabIndex = 13
        Me.txtDB001062.EditValue = New Decimal(0)
        Me.txtDB001062.Location = New System.Drawing.Point(162, 89)
        Me.txtDB001062.Name = "txtDB001062"
        Me.txtDB001062.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001062.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001062.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001062.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001062.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001062.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001062.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001062.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001062.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB001062.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001062.Properties.MaxLength = 11
        Me.txtDB001062.Properties.NullText = "0"
        Me.txtDB001062.Properties.NullValuePrompt = "0"
        Me.txtDB001062.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001062.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001062.TabIndex = 11
        Me.txtDB001061.EditValue = New Decimal(0)
        Me.txtDB001061.Location = New System.Drawing.Point(5, 89)
        Me.txtDB001061.Name = "txtDB001061"
        Me.txtDB001061.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001061.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001061.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001061.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001061.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001061.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001061.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001061.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001061.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB001061.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001061.Properties.MaxLength = 11
        Me.txtDB001061.Properties.NullText = "0"
        Me.txtDB001061.Properties.NullValuePrompt = "0"
        Me.txtDB001061.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001061.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001061.TabIndex = 9
        Me.txtDB001055.EditValue = "0"
        Me.txtDB001055.Location = New System.Drawing.Point(777, 32)
        Me.txtDB001055.Name = "txtDB001055"
        Me.txtDB001055.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001055.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDB001055.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001055.Properties.MaxLength = 99
        Me.txtDB001055.Properties.NullText = "0"
        Me.txtDB001055.Properties.NullValuePrompt = "0"
        Me.txtDB001055.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001055.Size = New System.Drawing.Size(50, 20)
        Me.txtDB001055.TabIndex = 6
        Me.txtDB001054.EditValue = "0"
        Me.txtDB001054.Location = New System.Drawing.Point(621, 32)
        Me.txtDB001054.Name = "txtDB001054"
        Me.txtDB001054.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001054.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDB001054.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001054.Properties.MaxLength = 99
        Me.txtDB001054.Properties.NullText = "0"
        Me.txtDB001054.Properties.NullValuePrompt = "0"
        Me.txtDB001054.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001054.Size = New System.Drawing.Size(50, 20)
        Me.txtDB001054.TabIndex = 4
        Me.chkDB001123.Location = New System.Drawing.Point(932, 298)
        Me.chkDB001123.Name = "chkDB001123"
        Me.chkDB001123.Properties.Caption = "123 - Richiesta di minor acconto"
        Me.chkDB001123.Size = New System.Drawing.Size(183, 20)
        Me.chkDB001123.TabIndex = 61
        Me.chkDB001052.Location = New System.Drawing.Point(225, 31)
        Me.chkDB001052.Name = "chkDB001052"
        Me.chkDB001052.Properties.Caption = "52 - Assistenza fiscale diretta"
        Me.chkDB001052.Size = New System.Drawing.Size(176, 20)
        Me.chkDB001052.TabIndex = 2
        Me.cmbDB001051.Location = New System.Drawing.Point(66, 32)
        Me.cmbDB001051.Name = "cmbDB001051"
        Me.cmbDB001051.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbDB001051.Size = New System.Drawing.Size(153, 20)
        Me.cmbDB001051.TabIndex = 1
        Me.Label356.BackColor = System.Drawing.Color.Transparent
        Me.Label356.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label356.Location = New System.Drawing.Point(717, 425)
        Me.Label356.Name = "Label356"
        Me.Label356.Size = New System.Drawing.Size(128, 15)
        Me.Label356.TabIndex = 89
        Me.Label356.Text = "153 - Comune"
        Me.Label356.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label357.BackColor = System.Drawing.Color.Transparent
        Me.Label357.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label357.Location = New System.Drawing.Point(583, 425)
        Me.Label357.Name = "Label357"
        Me.Label357.Size = New System.Drawing.Size(128, 15)
        Me.Label357.TabIndex = 87
        Me.Label357.Text = "152 - Regione"
        Me.Label357.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label358.BackColor = System.Drawing.Color.Transparent
        Me.Label358.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label358.Location = New System.Drawing.Point(446, 425)
        Me.Label358.Name = "Label358"
        Me.Label358.Size = New System.Drawing.Size(131, 15)
        Me.Label358.TabIndex = 85
        Me.Label358.Text = "151 - Erario"
        Me.Label358.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label359.BackColor = System.Drawing.Color.Transparent
        Me.Label359.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label359.Location = New System.Drawing.Point(446, 406)
        Me.Label359.Name = "Label359"
        Me.Label359.Size = New System.Drawing.Size(399, 23)
        Me.Label359.TabIndex = 84
        Me.Label359.Text = "                                INTERESSI PER INCAPIENZA/RETTIFICA                              "
        Me.Label359.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label355.BackColor = System.Drawing.Color.Transparent
        Me.Label355.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label355.Location = New System.Drawing.Point(273, 425)
        Me.Label355.Name = "Label355"
        Me.Label355.Size = New System.Drawing.Size(128, 15)
        Me.Label355.TabIndex = 82
        Me.Label355.Text = "143 - Comune"
        Me.Label355.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label352.BackColor = System.Drawing.Color.Transparent
        Me.Label352.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label352.Location = New System.Drawing.Point(139, 425)
        Me.Label352.Name = "Label352"
        Me.Label352.Size = New System.Drawing.Size(128, 15)
        Me.Label352.TabIndex = 80
        Me.Label352.Text = "142 - Regione"
        Me.Label352.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label353.BackColor = System.Drawing.Color.Transparent
        Me.Label353.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label353.Location = New System.Drawing.Point(2, 425)
        Me.Label353.Name = "Label353"
        Me.Label353.Size = New System.Drawing.Size(131, 15)
        Me.Label353.TabIndex = 78
        Me.Label353.Text = "141 - Erario"
        Me.Label353.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label354.BackColor = System.Drawing.Color.Transparent
        Me.Label354.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label354.Location = New System.Drawing.Point(2, 406)
        Me.Label354.Name = "Label354"
        Me.Label354.Size = New System.Drawing.Size(399, 23)
        Me.Label354.TabIndex = 77
        Me.Label354.Text = "                                        INTERESSI PER RATEAZIONE                                   "
        Me.Label354.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label351.BackColor = System.Drawing.Color.Transparent
        Me.Label351.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label351.Location = New System.Drawing.Point(1001, 349)
        Me.Label351.Name = "Label351"
        Me.Label351.Size = New System.Drawing.Size(114, 30)
        Me.Label351.TabIndex = 75
        Me.Label351.Text = "133 - Acconti cedolare secca sospesi"
        Me.Label351.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label350.BackColor = System.Drawing.Color.Transparent
        Me.Label350.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label350.Location = New System.Drawing.Point(858, 349)
        Me.Label350.Name = "Label350"
        Me.Label350.Size = New System.Drawing.Size(114, 30)
        Me.Label350.TabIndex = 73
        Me.Label350.Text = "132 - Acc. add. com. Irpef sospeso"
        Me.Label350.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label349.BackColor = System.Drawing.Color.Transparent
        Me.Label349.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label349.Location = New System.Drawing.Point(721, 350)
        Me.Label349.Name = "Label349"
        Me.Label349.Size = New System.Drawing.Size(117, 30)
        Me.Label349.TabIndex = 71
        Me.Label349.Text = "131 - Acconti Irpef sospesi"
        Me.Label349.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label348.BackColor = System.Drawing.Color.Transparent
        Me.Label348.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label348.Location = New System.Drawing.Point(374, 350)
        Me.Label348.Name = "Label348"
        Me.Label348.Size = New System.Drawing.Size(141, 30)
        Me.Label348.TabIndex = 68
        Me.Label348.Text = "127 - Seconda o unica rata di acconto cedolare secca"
        Me.Label348.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label702.BackColor = System.Drawing.Color.Transparent
        Me.Label702.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label702.Location = New System.Drawing.Point(677, 23)
        Me.Label702.Name = "Label702"
        Me.Label702.Size = New System.Drawing.Size(94, 34)
        Me.Label702.TabIndex = 5
        Me.Label702.Text = "55 - Presenza 730/4 rettificativo"
        Me.Label702.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label701.BackColor = System.Drawing.Color.Transparent
        Me.Label701.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label701.Location = New System.Drawing.Point(529, 23)
        Me.Label701.Name = "Label701"
        Me.Label701.Size = New System.Drawing.Size(89, 33)
        Me.Label701.TabIndex = 3
        Me.Label701.Text = "54 - Presenza 730/4 integrativo"
        Me.Label701.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label347.BackColor = System.Drawing.Color.Transparent
        Me.Label347.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label347.Location = New System.Drawing.Point(227, 349)
        Me.Label347.Name = "Label347"
        Me.Label347.Size = New System.Drawing.Size(131, 30)
        Me.Label347.TabIndex = 66
        Me.Label347.Text = "126 - Prima rata di acconto cedolare secca"
        Me.Label347.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label346.BackColor = System.Drawing.Color.Transparent
        Me.Label346.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label346.Location = New System.Drawing.Point(154, 351)
        Me.Label346.Name = "Label346"
        Me.Label346.Size = New System.Drawing.Size(70, 30)
        Me.Label346.TabIndex = 64
        Me.Label346.Text = "125 - Codice Comune"
        Me.Label346.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label345.BackColor = System.Drawing.Color.Transparent
        Me.Label345.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label345.Location = New System.Drawing.Point(14, 348)
        Me.Label345.Name = "Label345"
        Me.Label345.Size = New System.Drawing.Size(131, 32)
        Me.Label345.TabIndex = 62
        Me.Label345.Text = "124 - Acconto addizionale comunale all’Irpef"
        Me.Label345.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label344.BackColor = System.Drawing.Color.Transparent
        Me.Label344.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label344.Location = New System.Drawing.Point(766, 288)
    End Sub

End Class
