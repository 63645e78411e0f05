Partial Class frmCU
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        CType(txtDB001324.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(txtDB001324.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(txtDB001324.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(txtDB001324.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        CType(txtDB001324.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001324.Properties.MaxLength = 11
        Me.txtDB001324.Properties.NullText = "0"
        Me.txtDB001324.Properties.NullValuePrompt = "0"
        Me.txtDB001324.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001324.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001324.TabIndex = 56
        Me.txtDB001322.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001322.Location = New System.Drawing.Point(151, 346)
        Me.txtDB001322.Name = "txtDB001322"
        Me.txtDB001322.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001322.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001322.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001322.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001322.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001322.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001322.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001322.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001322.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        CType(Me.txtDB001322.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001322.Properties.MaxLength = 11
        Me.txtDB001322.Properties.NullText = "0"
        Me.txtDB001322.Properties.NullValuePrompt = "0"
        Me.txtDB001322.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001322.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001322.TabIndex = 53
        Me.txtDB001321.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001321.Location = New System.Drawing.Point(5, 346)
        Me.txtDB001321.Name = "txtDB001321"
        Me.txtDB001321.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001321.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001321.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001321.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001321.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001321.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001321.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001321.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001321.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        CType(Me.txtDB001321.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001321.Properties.MaxLength = 11
        Me.txtDB001321.Properties.NullText = "0"
        Me.txtDB001321.Properties.NullValuePrompt = "0"
        Me.txtDB001321.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001321.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001321.TabIndex = 51
        Me.txtDB001312.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001312.Location = New System.Drawing.Point(470, 290)
        Me.txtDB001312.Name = "txtDB001312"
        Me.txtDB001312.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001312.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001312.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001312.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001312.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001312.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001312.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001312.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001312.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        CType(Me.txtDB001312.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001312.Properties.MaxLength = 11
        Me.txtDB001312.Properties.NullText = "0"
        Me.txtDB001312.Properties.NullValuePrompt = "0"
        Me.txtDB001312.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001312.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001312.TabIndex = 49
        Me.txtDB001311.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001311.Location = New System.Drawing.Point(317, 290)
        Me.txtDB001311.Name = "txtDB001311"
        Me.txtDB001311.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001311.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001311.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001311.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001311.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001311.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001311.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001311.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001311.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        CType(Me.txtDB001311.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001311.Properties.MaxLength = 11
        Me.txtDB001311.Properties.NullText = "0"
        Me.txtDB001311.Properties.NullValuePrompt = "0"
        Me.txtDB001311.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001311.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001311.TabIndex = 47
        Me.txtDB001302.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001302.Location = New System.Drawing.Point(162, 290)
        Me.txtDB001302.Name = "txtDB001302"
        Me.txtDB001302.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001302.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001302.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001302.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001302.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001302.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001302.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001302.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001302.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        CType(Me.txtDB001302.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001302.Properties.MaxLength = 11
        Me.txtDB001302.Properties.NullText = "0"
        Me.txtDB001302.Properties.NullValuePrompt = "0"
        Me.txtDB001302.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001302.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001302.TabIndex = 44
        Me.txtDB001301.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001301.Location = New System.Drawing.Point(8, 290)
        Me.txtDB001301.Name = "txtDB001301"
        Me.txtDB001301.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001301.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001301.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001301.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001301.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001301.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001301.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001301.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001301.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        CType(Me.txtDB001301.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001301.Properties.MaxLength = 11
        Me.txtDB001301.Properties.NullText = "0"
        Me.txtDB001301.Properties.NullValuePrompt = "0"
        Me.txtDB001301.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001301.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001301.TabIndex = 42
        Me.chkDB001323.Location = New System.Drawing.Point(297, 346)
        Me.chkDB001323.Name = "chkDB001323"
        Me.chkDB001323.Properties.Caption = "323 - Richiesta di minor acconto"
        Me.chkDB001323.Size = New System.Drawing.Size(183, 20)
        Me.chkDB001323.TabIndex = 54
        Me.txtDB001294.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001294.Location = New System.Drawing.Point(470, 230)
        Me.txtDB001294.Name = "txtDB001294"
        Me.txtDB001294.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001294.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001294.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001294.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001294.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001294.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001294.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001294.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001294.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        CType(Me.txtDB001294.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001294.Properties.MaxLength = 11
        Me.txtDB001294.Properties.NullText = "0"
        Me.txtDB001294.Properties.NullValuePrompt = "0"
        Me.txtDB001294.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001294.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001294.TabIndex = 39
        Me.txtDB001293.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001293.Location = New System.Drawing.Point(317, 230)
        Me.txtDB001293.Name = "txtDB001293"
        Me.txtDB001293.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001293.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001293.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001293.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001293.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001293.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001293.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001293.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001293.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        CType(Me.txtDB001293.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001293.Properties.MaxLength = 11
        Me.txtDB001293.Properties.NullText = "0"
        Me.txtDB001293.Properties.NullValuePrompt = "0"
        Me.txtDB001293.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001293.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001293.TabIndex = 37
        Me.txtDB001292.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001292.Location = New System.Drawing.Point(162, 230)
        Me.txtDB001292.Name = "txtDB001292"
        Me.txtDB001292.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001292.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001292.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001292.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001292.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001292.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001292.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001292.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001292.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        CType(Me.txtDB001292.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001292.Properties.MaxLength = 11
        Me.txtDB001292.Properties.NullText = "0"
        Me.txtDB001292.Properties.NullValuePrompt = "0"
        Me.txtDB001292.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001292.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001292.TabIndex = 35
        Me.txtDB001291.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001291.Location = New System.Drawing.Point(5, 228)
        Me.txtDB001291.Name = "txtDB001291"
        Me.txtDB001291.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001291.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001291.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001291.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001291.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001291.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001291.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001291.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001291.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        CType(Me.txtDB001291.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001291.Properties.MaxLength = 11
        Me.txtDB001291.Properties.NullText = "0"
        Me.txtDB001291.Properties.NullValuePrompt = "0"
        Me.txtDB001291.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001291.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001291.TabIndex = 33
        Me.txtDB001285.EditValue = ""
        Me.txtDB001285.Location = New System.Drawing.Point(656, 173)
        Me.txtDB001285.Name = "txtDB001285"
        Me.txtDB001285.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001285.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDB001285.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001285.Properties.MaxLength = 99
        Me.txtDB001285.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001285.Size = New System.Drawing.Size(50, 20)
        Me.txtDB001285.TabIndex = 30
        Me.txtDB001284.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001284.Location = New System.Drawing.Point(470, 173)
        Me.txtDB001284.Name = "txtDB001284"
        Me.txtDB001284.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001284.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001284.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001284.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001284.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001284.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001284.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001284.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001284.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        CType(Me.txtDB001284.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001284.Properties.MaxLength = 11
        Me.txtDB001284.Properties.NullText = "0"
        Me.txtDB001284.Properties.NullValuePrompt = "0"
        Me.txtDB001284.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001284.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001284.TabIndex = 28
        Me.txtDB001283.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001283.Location = New System.Drawing.Point(317, 173)
        Me.txtDB001283.Name = "txtDB001283"
        Me.txtDB001283.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001283.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001283.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001283.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001283.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001283.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001283.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001283.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001283.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        CType(Me.txtDB001283.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001283.Properties.MaxLength = 11
        Me.txtDB001283.Properties.NullText = "0"
        Me.txtDB001283.Properties.NullValuePrompt = "0"
        Me.txtDB001283.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001283.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001283.TabIndex = 26
        Me.txtDB001282.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001282.Location = New System.Drawing.Point(162, 173)
        Me.txtDB001282.Name = "txtDB001282"
        Me.txtDB001282.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001282.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001282.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001282.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001282.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001282.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001282.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001282.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001282.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        CType(Me.txtDB001282.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001282.Properties.MaxLength = 11
        Me.txtDB001282.Properties.NullText = "0"
        Me.txtDB001282.Properties.NullValuePrompt = "0"
        Me.txtDB001282.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001282.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001282.TabIndex = 24
        Me.txtDB001281.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001281.Location = New System.Drawing.Point(5, 171)
        Me.txtDB001281.Name = "txtDB001281"
        Me.txtDB001281.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001281.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001281.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001281.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001281.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001281.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001281.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001281.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001281.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        CType(Me.txtDB001281.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001281.Properties.MaxLength = 11
        Me.txtDB001281.Properties.NullText = "0"
        Me.txtDB001281.Properties.NullValuePrompt = "0"
        Me.txtDB001281.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001281.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001281.TabIndex = 22
        Me.txtDB001275.EditValue = "0"
        Me.txtDB001275.Location = New System.Drawing.Point(656, 116)
        Me.txtDB001275.Name = "txtDB001275"
        Me.txtDB001275.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001275.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDB001275.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001275.Properties.MaxLength = 99
        Me.txtDB001275.Properties.NullText = "0"
        Me.txtDB001275.Properties.NullValuePrompt = "0"
        Me.txtDB001275.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001275.Size = New System.Drawing.Size(50, 20)
        Me.txtDB001275.TabIndex = 19
        Me.txtDB001274.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001274.Location = New System.Drawing.Point(470, 116)
        Me.txtDB001274.Name = "txtDB001274"
        Me.txtDB001274.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001274.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001274.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001274.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001274.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001274.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001274.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001274.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001274.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        CType(Me.txtDB001274.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001274.Properties.MaxLength = 11
        Me.txtDB001274.Properties.NullText = "0"
        Me.txtDB001274.Properties.NullValuePrompt = "0"
        Me.txtDB001274.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001274.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001274.TabIndex = 17
        Me.txtDB001273.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001273.Location = New System.Drawing.Point(317, 116)
        Me.txtDB001273.Name = "txtDB001273"
        Me.txtDB001273.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001273.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001273.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001273.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001273.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001273.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001273.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001273.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001273.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        CType(Me.txtDB001273.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001273.Properties.MaxLength = 11
        Me.txtDB001273.Properties.NullText = "0"
        Me.txtDB001273.Properties.NullValuePrompt = "0"
        Me.txtDB001273.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001273.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001273.TabIndex = 15
        Me.txtDB001272.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001272.Location = New System.Drawing.Point(162, 116)
        Me.txtDB001272.Name = "txtDB001272"
        Me.txtDB001272.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001272.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001272.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001272.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001272.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001272.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001272.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001272.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001272.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        CType(Me.txtDB001272.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001272.Properties.MaxLength = 11
        Me.txtDB001272.Properties.NullText = "0"
        Me.txtDB001272.Properties.NullValuePrompt = "0"
        Me.txtDB001272.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001272.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001272.TabIndex = 13
        Me.txtDB001271.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001271.Location = New System.Drawing.Point(5, 116)
        Me.txtDB001271.Name = "txtDB001271"
        Me.txtDB001271.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001271.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001271.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001271.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001271.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001271.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001271.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001271.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001271.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        CType(Me.txtDB001271.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001271.Properties.MaxLength = 11
        Me.txtDB001271.Properties.NullText = "0"
        Me.txtDB001271.Properties.NullValuePrompt = "0"
        Me.txtDB001271.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001271.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001271.TabIndex = 11
        Me.txtDB001264.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001264.Location = New System.Drawing.Point(470, 60)
        Me.txtDB001264.Name = "txtDB001264"
        Me.txtDB001264.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001264.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001264.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001264.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001264.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001264.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001264.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001264.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001264.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        CType(Me.txtDB001264.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001264.Properties.MaxLength = 11
        Me.txtDB001264.Properties.NullText = "0"
        Me.txtDB001264.Properties.NullValuePrompt = "0"
        Me.txtDB001264.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001264.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001264.TabIndex = 8
        Me.txtDB001263.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001263.Location = New System.Drawing.Point(317, 60)
        Me.txtDB001263.Name = "txtDB001263"
        Me.txtDB001263.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001263.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001263.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001263.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001263.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001263.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001263.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001263.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001263.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        CType(Me.txtDB001263.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001263.Properties.MaxLength = 11
        Me.txtDB001263.Properties.NullText = "0"
        Me.txtDB001263.Properties.NullValuePrompt = "0"
        Me.txtDB001263.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001263.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001263.TabIndex = 6
        Me.txtDB001262.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001262.Location = New System.Drawing.Point(162, 60)
        Me.txtDB001262.Name = "txtDB001262"
        Me.txtDB001262.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001262.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001262.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001262.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001262.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001262.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001262.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001262.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001262.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        CType(Me.txtDB001262.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001262.Properties.MaxLength = 11
        Me.txtDB001262.Properties.NullText = "0"
        Me.txtDB001262.Properties.NullValuePrompt = "0"
        Me.txtDB001262.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001262.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001262.TabIndex = 4
        Me.txtDB001261.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001261.Location = New System.Drawing.Point(5, 60)
        Me.txtDB001261.Name = "txtDB001261"
        Me.txtDB001261.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001261.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001261.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001261.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001261.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001261.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001261.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001261.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001261.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        CType(Me.txtDB001261.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001261.Properties.MaxLength = 11
        Me.txtDB001261.Properties.NullText = "0"
        Me.txtDB001261.Properties.NullValuePrompt = "0"
        Me.txtDB001261.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001261.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001261.TabIndex = 2
        '
        'Label683
        '
        Me.Label683.BackColor = System.Drawing.Color.Transparent
        Me.Label683.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label683.Location = New System.Drawing.Point(8, 251)
        Me.Label683.Name = "Label683"
        Me.Label683.Size = New System.Drawing.Size(307, 23)
        Me.Label683.TabIndex = 40
        Me.Label683.Text = "            IMPOSTA SOSTITUTIVA PREMI DI RISULTATO         "
        Me.Label683.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label684
        '
        Me.Label684.BackColor = System.Drawing.Color.Transparent
        Me.Label684.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label684.Location = New System.Drawing.Point(159, 272)
        Me.Label684.Name = "Label684"
        Me.Label684.Size = New System.Drawing.Size(152, 15)
        Me.Label684.TabIndex = 43
        Me.Label684.Text = "302 - non trattenuto"
        Me.Label684.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label685
        '
        Me.Label685.BackColor = System.Drawing.Color.Transparent
        Me.Label685.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label685.Location = New System.Drawing.Point(5, 272)
        Me.Label685.Name = "Label685"
        Me.Label685.Size = New System.Drawing.Size(152, 15)
        Me.Label685.TabIndex = 41
        Me.Label685.Text = "301 - Trattenuto"
        Me.Label685.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label368
        '
        Me.Label368.BackColor = System.Drawing.Color.Transparent
        Me.Label368.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label368.Location = New System.Drawing.Point(640, 368)
        Me.Label368.Name = "Label368"
        Me.Label368.Size = New System.Drawing.Size(114, 30)
        Me.Label368.TabIndex = 68
        Me.Label368.Text = "333 - Acconti cedolare secca sospesi"
        Me.Label368.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label369
        '
        Me.Label369.BackColor = System.Drawing.Color.Transparent
        Me.Label369.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label369.Location = New System.Drawing.Point(496, 369)
        Me.Label369.Name = "Label369"
        Me.Label369.Size = New System.Drawing.Size(114, 30)
        Me.Label369.TabIndex = 66
        Me.Label369.Text = "332 - Acc. add. com. Irpef sospeso"
        Me.Label369.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label370
        '
        Me.Label370.BackColor = System.Drawing.Color.Transparent
        Me.Label370.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label370.Location = New System.Drawing.Point(355, 369)
        Me.Label370.Name = "Label370"
        Me.Label370.Size = New System.Drawing.Size(117, 30)
        Me.Label370.TabIndex = 64
        Me.Label370.Text = "331 - Acconti Irpef sospesi"
        Me.Label370.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label371
        '
        Me.Label371.BackColor = System.Drawing.Color.Transparent
        Me.Label371.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label371.Location = New System.Drawing.Point(8, 369)
        Me.Label371.Name = "Label371"
        Me.Label371.Size = New System.Drawing.Size(141, 30)
        Me.Label371.TabIndex = 61
        Me.Label371.Text = "327 - Seconda o unica rata di acconto cedolare secca"
    End Sub

End Class
