Partial Class frmCU
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart40()
        CType(Me.txtAU001106.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtAU001106.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtAU001106.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtAU001106.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        CType(Me.txtAU001106.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtAU001106.Properties.MaxLength = 11
        Me.txtAU001106.Properties.NullText = "0"
        Me.txtAU001106.Properties.NullValuePrompt = "0"
        Me.txtAU001106.Properties.UseMaskAsDisplayFormat = True
        Me.txtAU001106.Size = New System.Drawing.Size(140, 20)
        Me.txtAU001106.TabIndex = 3
        '
        'txtAU001105
        '
        Me.txtAU001105.Location = New System.Drawing.Point(18, 42)
        Me.txtAU001105.Name = "txtAU001105"
        Me.txtAU001105.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtAU001105.Properties.MaxLength = 16
        Me.txtAU001105.Size = New System.Drawing.Size(160, 20)
        Me.txtAU001105.TabIndex = 1
        '
        'Label517
        '
        Me.Label517.BackColor = System.Drawing.Color.Transparent
        Me.Label517.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label517.Location = New System.Drawing.Point(563, 23)
        Me.Label517.Name = "Label517"
        Me.Label517.Size = New System.Drawing.Size(170, 18)
        Me.Label517.TabIndex = 6
        Me.Label517.Text = "108 - Somme erogate non tassate"
        Me.Label517.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label295
        '
        Me.Label295.BackColor = System.Drawing.Color.Transparent
        Me.Label295.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label295.Location = New System.Drawing.Point(386, 23)
        Me.Label295.Name = "Label295"
        Me.Label295.Size = New System.Drawing.Size(170, 18)
        Me.Label295.TabIndex = 4
        Me.Label295.Text = "107 - Ritenute operate"
        Me.Label295.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label296
        '
        Me.Label296.BackColor = System.Drawing.Color.Transparent
        Me.Label296.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label296.Location = New System.Drawing.Point(209, 23)
        Me.Label296.Name = "Label296"
        Me.Label296.Size = New System.Drawing.Size(170, 18)
        Me.Label296.TabIndex = 2
        Me.Label296.Text = "106 - Somme erogate"
        Me.Label296.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label297
        '
        Me.Label297.Location = New System.Drawing.Point(5, 23)
        Me.Label297.Name = "Label297"
        Me.Label297.Size = New System.Drawing.Size(194, 16)
        Me.Label297.TabIndex = 0
        Me.Label297.Text = "105 - Codice fiscale debitore principale"
        '
        'txtAU001104
        '
        Me.txtAU001104.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtAU001104.Location = New System.Drawing.Point(580, 44)
        Me.txtAU001104.Name = "txtAU001104"
        Me.txtAU001104.Properties.Appearance.Options.UseTextOptions = True
        Me.txtAU001104.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtAU001104.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtAU001104.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtAU001104.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtAU001104.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtAU001104.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtAU001104.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtAU001104.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        CType(Me.txtAU001104.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtAU001104.Properties.MaxLength = 11
        Me.txtAU001104.Properties.NullText = "0"
        Me.txtAU001104.Properties.NullValuePrompt = "0"
        Me.txtAU001104.Properties.UseMaskAsDisplayFormat = True
        Me.txtAU001104.Size = New System.Drawing.Size(140, 20)
        Me.txtAU001104.TabIndex = 7
        '
        'txtAU001103
        '
        Me.txtAU001103.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtAU001103.Location = New System.Drawing.Point(397, 44)
        Me.txtAU001103.Name = "txtAU001103"
        Me.txtAU001103.Properties.Appearance.Options.UseTextOptions = True
        Me.txtAU001103.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtAU001103.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtAU001103.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtAU001103.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtAU001103.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtAU001103.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtAU001103.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtAU001103.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        CType(Me.txtAU001103.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtAU001103.Properties.MaxLength = 11
        Me.txtAU001103.Properties.NullText = "0"
        Me.txtAU001103.Properties.NullValuePrompt = "0"
        Me.txtAU001103.Properties.UseMaskAsDisplayFormat = True
        Me.txtAU001103.Size = New System.Drawing.Size(140, 20)
        Me.txtAU001103.TabIndex = 5
        '
        'txtAU001102
        '
        Me.txtAU001102.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtAU001102.Location = New System.Drawing.Point(214, 44)
        Me.txtAU001102.Name = "txtAU001102"
        Me.txtAU001102.Properties.Appearance.Options.UseTextOptions = True
        Me.txtAU001102.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtAU001102.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtAU001102.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtAU001102.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtAU001102.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtAU001102.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtAU001102.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtAU001102.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        CType(Me.txtAU001102.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtAU001102.Properties.MaxLength = 11
        Me.txtAU001102.Properties.NullText = "0"
        Me.txtAU001102.Properties.NullValuePrompt = "0"
        Me.txtAU001102.Properties.UseMaskAsDisplayFormat = True
        Me.txtAU001102.Size = New System.Drawing.Size(140, 20)
        Me.txtAU001102.TabIndex = 3
        '
        'txtAU001101
        '
        Me.txtAU001101.Location = New System.Drawing.Point(7, 42)
        Me.txtAU001101.Name = "txtAU001101"
        Me.txtAU001101.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtAU001101.Properties.MaxLength = 16
        Me.txtAU001101.Size = New System.Drawing.Size(160, 20)
        Me.txtAU001101.TabIndex = 1
        '
        'Label84
        '
        Me.Label84.BackColor = System.Drawing.Color.Transparent
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.Location = New System.Drawing.Point(565, 23)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(170, 18)
        Me.Label84.TabIndex = 6
        Me.Label84.Text = "104 - Somme erogate non tassate"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label294
        '
        Me.Label294.BackColor = System.Drawing.Color.Transparent
        Me.Label294.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label294.Location = New System.Drawing.Point(388, 23)
        Me.Label294.Name = "Label294"
        Me.Label294.Size = New System.Drawing.Size(170, 18)
        Me.Label294.TabIndex = 4
        Me.Label294.Text = "103 - Ritenute operate"
        Me.Label294.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label293
        '
        Me.Label293.BackColor = System.Drawing.Color.Transparent
        Me.Label293.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label293.Location = New System.Drawing.Point(211, 23)
        Me.Label293.Name = "Label293"
        Me.Label293.Size = New System.Drawing.Size(170, 18)
        Me.Label293.TabIndex = 2
        Me.Label293.Text = "102 - Somme erogate"
        Me.Label293.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label292
        '
        Me.Label292.Location = New System.Drawing.Point(7, 23)
        Me.Label292.Name = "Label292"
        Me.Label292.Size = New System.Drawing.Size(194, 16)
        Me.Label292.TabIndex = 0
        Me.Label292.Text = "101 - Codice fiscale debitore principale"
        '
        'GroupControl58
        '
        Me.GroupControl58.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl58.Controls.Add(Me.txtAU001073)
        Me.GroupControl58.Controls.Add(Me.txtAU001072)
        Me.GroupControl58.Controls.Add(Me.txtAU001071)
        Me.GroupControl58.Controls.Add(Me.Label291)
        Me.GroupControl58.Controls.Add(Me.Label290)
        Me.GroupControl58.Controls.Add(Me.Label289)
        Me.GroupControl58.Location = New System.Drawing.Point(3, 3)
        Me.GroupControl58.Name = "GroupControl58"
        Me.GroupControl58.Size = New System.Drawing.Size(1238, 81)
        Me.GroupControl58.TabIndex = 0
        Me.GroupControl58.Text = "Casi particolari Operazioni straordinarie"
        '
        'txtAU001073
        '
        Me.txtAU001073.Location = New System.Drawing.Point(358, 53)
        Me.txtAU001073.Name = "txtAU001073"
        Me.txtAU001073.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtAU001073.Properties.MaxLength = 16
        Me.txtAU001073.Size = New System.Drawing.Size(160, 20)
        Me.txtAU001073.TabIndex = 5
        '
        'txtAU001072
        '
        Me.txtAU001072.Location = New System.Drawing.Point(180, 53)
        Me.txtAU001072.Name = "txtAU001072"
        Me.txtAU001072.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtAU001072.Properties.MaxLength = 16
        Me.txtAU001072.Size = New System.Drawing.Size(160, 20)
        Me.txtAU001072.TabIndex = 3
        '
        'txtAU001071
        '
        Me.txtAU001071.Location = New System.Drawing.Point(7, 53)
        Me.txtAU001071.Name = "txtAU001071"
        Me.txtAU001071.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtAU001071.Properties.MaxLength = 16
        Me.txtAU001071.Size = New System.Drawing.Size(160, 20)
        Me.txtAU001071.TabIndex = 1
        '
        'Label291
        '
        Me.Label291.Location = New System.Drawing.Point(374, 23)
        Me.Label291.Name = "Label291"
        Me.Label291.Size = New System.Drawing.Size(163, 27)
        Me.Label291.TabIndex = 4
        Me.Label291.Text = "73 - Codice fiscale (sezione indennità di esproprio)"
        '
        'Label290
        '
        Me.Label290.Location = New System.Drawing.Point(191, 23)
        Me.Label290.Name = "Label290"
        Me.Label290.Size = New System.Drawing.Size(163, 27)
        Me.Label290.TabIndex = 2
        Me.Label290.Text = "72 - Codice fiscale (sezione pignoramento presso terzi)"
        '
        'Label289
        '
        Me.Label289.Location = New System.Drawing.Point(7, 23)
        Me.Label289.Name = "Label289"
        Me.Label289.Size = New System.Drawing.Size(178, 27)
        Me.Label289.TabIndex = 0
        Me.Label289.Text = "71 - Codice fiscale (sezione lavoro autonomo e redditi diversi)"
        '
        'GroupControl54
        '
        Me.GroupControl54.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl54.Controls.Add(Me.txtAU001138)
        Me.GroupControl54.Controls.Add(Me.txtAU001137)
        Me.GroupControl54.Controls.Add(Me.txtAU001136)
        Me.GroupControl54.Controls.Add(Me.txtAU001135)
        Me.GroupControl54.Controls.Add(Me.txtAU001134)
        Me.GroupControl54.Controls.Add(Me.txtAU001133)
        Me.GroupControl54.Controls.Add(Me.txtAU001132)
        Me.GroupControl54.Controls.Add(Me.txtAU001131)
        Me.GroupControl54.Controls.Add(Me.Label314)
        Me.GroupControl54.Controls.Add(Me.Label312)
        Me.GroupControl54.Controls.Add(Me.Label313)
        Me.GroupControl54.Controls.Add(Me.Label310)
        Me.GroupControl54.Controls.Add(Me.Label311)
        Me.GroupControl54.Controls.Add(Me.Label308)
        Me.GroupControl54.Controls.Add(Me.Label309)
        Me.GroupControl54.Controls.Add(Me.Label307)
        Me.GroupControl54.Controls.Add(Me.Label306)
        Me.GroupControl54.Controls.Add(Me.Label304)
        Me.GroupControl54.Controls.Add(Me.Label305)
        Me.GroupControl54.Controls.Add(Me.Label302)
        Me.GroupControl54.Controls.Add(Me.Label303)
        Me.GroupControl54.Controls.Add(Me.Label300)
        Me.GroupControl54.Controls.Add(Me.Label301)
        Me.GroupControl54.Controls.Add(Me.Label299)
        Me.GroupControl54.Controls.Add(Me.Label298)
        Me.GroupControl54.Location = New System.Drawing.Point(3, 239)
        Me.GroupControl54.Name = "GroupControl54"
        Me.GroupControl54.Size = New System.Drawing.Size(1238, 205)
        Me.GroupControl54.TabIndex = 2
        Me.GroupControl54.Text = "Somme corrisposte a titolo di indennità di esproprio, altre indennità e interessi"
        '
        'txtAU001138
        '
        Me.txtAU001138.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtAU001138.Location = New System.Drawing.Point(601, 168)
        Me.txtAU001138.Name = "txtAU001138"
        Me.txtAU001138.Properties.Appearance.Options.UseTextOptions = True
        Me.txtAU001138.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtAU001138.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtAU001138.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtAU001138.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtAU001138.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtAU001138.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtAU001138.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtAU001138.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        CType(Me.txtAU001138.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtAU001138.Properties.MaxLength = 11
        Me.txtAU001138.Properties.NullText = "0"
        Me.txtAU001138.Properties.NullValuePrompt = "0"
        Me.txtAU001138.Properties.UseMaskAsDisplayFormat = True
        Me.txtAU001138.Size = New System.Drawing.Size(140, 20)
        Me.txtAU001138.TabIndex = 24
        '
        'txtAU001137
        '
        Me.txtAU001137.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtAU001137.Location = New System.Drawing.Point(418, 168)
        Me.txtAU001137.Name = "txtAU001137"
        Me.txtAU001137.Properties.Appearance.Options.UseTextOptions = True
        Me.txtAU001137.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtAU001137.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtAU001137.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtAU001137.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtAU001137.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtAU001137.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtAU001137.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtAU001137.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        CType(Me.txtAU001137.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtAU001137.Properties.MaxLength = 11
        Me.txtAU001137.Properties.NullText = "0"
        Me.txtAU001137.Properties.NullValuePrompt = "0"
        Me.txtAU001137.Properties.UseMaskAsDisplayFormat = True
        Me.txtAU001137.Size = New System.Drawing.Size(140, 20)
        Me.txtAU001137.TabIndex = 22
        '
        'txtAU001136
        '
        Me.txtAU001136.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtAU001136.Location = New System.Drawing.Point(198, 166)
        Me.txtAU001136.Name = "txtAU001136"
        Me.txtAU001136.Properties.Appearance.Options.UseTextOptions = True
        Me.txtAU001136.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtAU001136.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtAU001136.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtAU001136.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtAU001136.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtAU001136.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtAU001136.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtAU001136.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        CType(Me.txtAU001136.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtAU001136.Properties.MaxLength = 11
        Me.txtAU001136.Properties.NullText = "0"
        Me.txtAU001136.Properties.NullValuePrompt = "0"
        Me.txtAU001136.Properties.UseMaskAsDisplayFormat = True
        Me.txtAU001136.Size = New System.Drawing.Size(140, 20)
        Me.txtAU001136.TabIndex = 18
        '
        'txtAU001135
        '
        Me.txtAU001135.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtAU001135.Location = New System.Drawing.Point(15, 166)
        Me.txtAU001135.Name = "txtAU001135"
        Me.txtAU001135.Properties.Appearance.Options.UseTextOptions = True
        Me.txtAU001135.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtAU001135.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtAU001135.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtAU001135.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtAU001135.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtAU001135.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtAU001135.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtAU001135.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        CType(Me.txtAU001135.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtAU001135.Properties.MaxLength = 11
        Me.txtAU001135.Properties.NullText = "0"
        Me.txtAU001135.Properties.NullValuePrompt = "0"
        Me.txtAU001135.Properties.UseMaskAsDisplayFormat = True
        Me.txtAU001135.Size = New System.Drawing.Size(140, 20)
        Me.txtAU001135.TabIndex = 16
        '
        'txtAU001134
        '
        Me.txtAU001134.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtAU001134.Location = New System.Drawing.Point(601, 72)
        Me.txtAU001134.Name = "txtAU001134"
        Me.txtAU001134.Properties.Appearance.Options.UseTextOptions = True
        Me.txtAU001134.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtAU001134.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtAU001134.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtAU001134.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtAU001134.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtAU001134.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtAU001134.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtAU001134.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        CType(Me.txtAU001134.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtAU001134.Properties.MaxLength = 11
        Me.txtAU001134.Properties.NullText = "0"
        Me.txtAU001134.Properties.NullValuePrompt = "0"
        Me.txtAU001134.Properties.UseMaskAsDisplayFormat = True
        Me.txtAU001134.Size = New System.Drawing.Size(140, 20)
        Me.txtAU001134.TabIndex = 11
        '
        'txtAU001133
        '
        Me.txtAU001133.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtAU001133.Location = New System.Drawing.Point(418, 72)
        Me.txtAU001133.Name = "txtAU001133"
        Me.txtAU001133.Properties.Appearance.Options.UseTextOptions = True
        Me.txtAU001133.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtAU001133.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtAU001133.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtAU001133.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtAU001133.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtAU001133.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtAU001133.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtAU001133.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        CType(Me.txtAU001133.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtAU001133.Properties.MaxLength = 11
        Me.txtAU001133.Properties.NullText = "0"
        Me.txtAU001133.Properties.NullValuePrompt = "0"
        Me.txtAU001133.Properties.UseMaskAsDisplayFormat = True
        Me.txtAU001133.Size = New System.Drawing.Size(140, 20)
        Me.txtAU001133.TabIndex = 9
        '
        'txtAU001132
        '
        Me.txtAU001132.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtAU001132.Location = New System.Drawing.Point(198, 70)
        Me.txtAU001132.Name = "txtAU001132"
        Me.txtAU001132.Properties.Appearance.Options.UseTextOptions = True
        Me.txtAU001132.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtAU001132.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtAU001132.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtAU001132.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtAU001132.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtAU001132.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtAU001132.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtAU001132.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        CType(Me.txtAU001132.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtAU001132.Properties.MaxLength = 11
        Me.txtAU001132.Properties.NullText = "0"
        Me.txtAU001132.Properties.NullValuePrompt = "0"
        Me.txtAU001132.Properties.UseMaskAsDisplayFormat = True
        Me.txtAU001132.Size = New System.Drawing.Size(140, 20)
        Me.txtAU001132.TabIndex = 5
        '
        'txtAU001131
        '
        Me.txtAU001131.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtAU001131.Location = New System.Drawing.Point(15, 70)
        Me.txtAU001131.Name = "txtAU001131"
        Me.txtAU001131.Properties.Appearance.Options.UseTextOptions = True
        Me.txtAU001131.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtAU001131.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtAU001131.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtAU001131.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtAU001131.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtAU001131.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtAU001131.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtAU001131.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        CType(Me.txtAU001131.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtAU001131.Properties.MaxLength = 11
        Me.txtAU001131.Properties.NullText = "0"
        Me.txtAU001131.Properties.NullValuePrompt = "0"
        Me.txtAU001131.Properties.UseMaskAsDisplayFormat = True
        Me.txtAU001131.Size = New System.Drawing.Size(140, 20)
        Me.txtAU001131.TabIndex = 3
        '
        'Label314
        '
        Me.Label314.Location = New System.Drawing.Point(1, 93)
        Me.Label314.Name = "Label314"
        Me.Label314.Size = New System.Drawing.Size(754, 24)
        Me.Label314.TabIndex = 12
        Me.Label314.Text = "__________________________________________________________________________________________________________________________________________________"
        Me.Label314.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label312
        '
        Me.Label312.BackColor = System.Drawing.Color.Transparent
        Me.Label312.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label312.Location = New System.Drawing.Point(584, 145)
        Me.Label312.Name = "Label312"
        Me.Label312.Size = New System.Drawing.Size(170, 18)
        Me.Label312.TabIndex = 23
        Me.Label312.Text = "138 - Ritenute operate"
        Me.Label312.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label313
        '
        Me.Label313.BackColor = System.Drawing.Color.Transparent
        Me.Label313.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label313.Location = New System.Drawing.Point(407, 145)
        Me.Label313.Name = "Label313"
        Me.Label313.Size = New System.Drawing.Size(170, 18)
        Me.Label313.TabIndex = 21
        Me.Label313.Text = "137 - Somme corrisposte"
        Me.Label313.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label310
        '
        Me.Label310.BackColor = System.Drawing.Color.Transparent
        Me.Label310.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label310.Location = New System.Drawing.Point(178, 145)
        Me.Label310.Name = "Label310"
        Me.Label310.Size = New System.Drawing.Size(170, 18)
        Me.Label310.TabIndex = 17
        Me.Label310.Text = "136 - Ritenute operate"
        Me.Label310.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label311
        '
        Me.Label311.BackColor = System.Drawing.Color.Transparent
        Me.Label311.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label311.Location = New System.Drawing.Point(1, 145)
        Me.Label311.Name = "Label311"
        Me.Label311.Size = New System.Drawing.Size(170, 18)
        Me.Label311.TabIndex = 15
        Me.Label311.Text = "135 - Somme corrisposte"
        Me.Label311.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label308
        '
        Me.Label308.BackColor = System.Drawing.Color.Transparent
        Me.Label308.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label308.Location = New System.Drawing.Point(583, 51)
        Me.Label308.Name = "Label308"
        Me.Label308.Size = New System.Drawing.Size(170, 18)
        Me.Label308.TabIndex = 10
        Me.Label308.Text = "134 - Ritenute operate"
        Me.Label308.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label309
        '
        Me.Label309.BackColor = System.Drawing.Color.Transparent
        Me.Label309.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label309.Location = New System.Drawing.Point(406, 51)
        Me.Label309.Name = "Label309"
        Me.Label309.Size = New System.Drawing.Size(170, 18)
        Me.Label309.TabIndex = 8
        Me.Label309.Text = "133 - Somme corrisposte"
        Me.Label309.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label307
        '
        Me.Label307.BackColor = System.Drawing.Color.Transparent
        Me.Label307.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label307.Location = New System.Drawing.Point(178, 51)
        Me.Label307.Name = "Label307"
        Me.Label307.Size = New System.Drawing.Size(170, 18)
        Me.Label307.TabIndex = 4
        Me.Label307.Text = "132 - Ritenute operate"
        Me.Label307.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label306
        '
        Me.Label306.BackColor = System.Drawing.Color.Transparent
        Me.Label306.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label306.Location = New System.Drawing.Point(1, 51)
        Me.Label306.Name = "Label306"
        Me.Label306.Size = New System.Drawing.Size(170, 18)
        Me.Label306.TabIndex = 2
        Me.Label306.Text = "131 - Somme corrisposte"
        Me.Label306.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label304
        '
        Me.Label304.Location = New System.Drawing.Point(401, 131)
        Me.Label304.Name = "Label304"
        Me.Label304.Size = New System.Drawing.Size(353, 14)
        Me.Label304.TabIndex = 20
        Me.Label304.Text = "________________________________________________________"
        Me.Label304.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label305
        '
        Me.Label305.Location = New System.Drawing.Point(415, 117)
        Me.Label305.Name = "Label305"
        Me.Label305.Size = New System.Drawing.Size(314, 14)
        Me.Label305.TabIndex = 19
        Me.Label305.Text = "ALTRE INDENNITÀ E INTERESSI"
        Me.Label305.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label302
        '
        Me.Label302.Location = New System.Drawing.Point(-2, 131)
        Me.Label302.Name = "Label302"
        Me.Label302.Size = New System.Drawing.Size(353, 14)
        Me.Label302.TabIndex = 14
        Me.Label302.Text = "________________________________________________________"
        Me.Label302.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label303
        '
        Me.Label303.Location = New System.Drawing.Point(12, 117)
        Me.Label303.Name = "Label303"
        Me.Label303.Size = New System.Drawing.Size(314, 14)
        Me.Label303.TabIndex = 13
        Me.Label303.Text = "INDENNITÀ DI ESPROPRIO E RISARCIMENTO DEL DANNO"
        Me.Label303.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label300
        '
        Me.Label300.Location = New System.Drawing.Point(401, 37)
        Me.Label300.Name = "Label300"
        Me.Label300.Size = New System.Drawing.Size(353, 14)
        Me.Label300.TabIndex = 7
        Me.Label300.Text = "________________________________________________________"
        Me.Label300.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label301
        '
        Me.Label301.Location = New System.Drawing.Point(415, 23)
        Me.Label301.Name = "Label301"
        Me.Label301.Size = New System.Drawing.Size(314, 14)
        Me.Label301.TabIndex = 6
        Me.Label301.Text = "ALTRE INDENNITÀ E INTERESSI"
        Me.Label301.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label299
        '
        Me.Label299.Location = New System.Drawing.Point(1, 37)
        Me.Label299.Name = "Label299"
        Me.Label299.Size = New System.Drawing.Size(353, 14)
        Me.Label299.TabIndex = 1
        Me.Label299.Text = "________________________________________________________"
        Me.Label299.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label298
        '
        Me.Label298.Location = New System.Drawing.Point(12, 23)
        Me.Label298.Name = "Label298"
        Me.Label298.Size = New System.Drawing.Size(314, 14)
        Me.Label298.TabIndex = 0
        Me.Label298.Text = "INDENNITÀ DI ESPROPRIO E RISARCIMENTO DEL DANNO"
        Me.Label298.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'tabL
        '
        Me.tabL.Controls.Add(Me.UiTabPageL)
        Me.tabL.Name = "tabL"
        Me.tabL.Size = New System.Drawing.Size(1246, 592)
        Me.tabL.Text = "Certificazione Redditi - Locazioni Brevi"
        '
        'UiTabPageL
        '
        Me.UiTabPageL.AppearancePage.Header.Options.UseTextOptions = True
        Me.UiTabPageL.AppearancePage.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.UiTabPageL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UiTabPageL.Location = New System.Drawing.Point(0, 0)
        Me.UiTabPageL.MultiLine = DevExpress.Utils.DefaultBoolean.[True]
        Me.UiTabPageL.Name = "UiTabPageL"
        Me.UiTabPageL.SelectedTabPage = Me.UiTabPageL1
        Me.UiTabPageL.Size = New System.Drawing.Size(1246, 592)
        Me.UiTabPageL.TabIndex = 0
        Me.UiTabPageL.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.UiTabPageL1, Me.UiTabPageL2})
        '
        'UiTabPageL1
        '
        Me.UiTabPageL1.Controls.Add(Me.GroupControl62)
        Me.UiTabPageL1.Controls.Add(Me.GroupControl10)
        Me.UiTabPageL1.Controls.Add(Me.GroupControl61)
        Me.UiTabPageL1.Controls.Add(Me.GroupControl55)
        Me.UiTabPageL1.Name = "UiTabPageL1"
        Me.UiTabPageL1.Size = New System.Drawing.Size(1244, 567)
        Me.UiTabPageL1.Text = "Pagina 1"
        '
        'GroupControl10
        '
        Me.GroupControl10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl10.Controls.Add(Me.txtLB001122)
        Me.GroupControl10.Controls.Add(Me.Label917)
        Me.GroupControl10.Controls.Add(Me.chkLB001121)
        Me.GroupControl10.Controls.Add(Me.txtLB001120)
        Me.GroupControl10.Controls.Add(Me.txtLB001119)
        Me.GroupControl10.Controls.Add(Me.txtLB001113)
        Me.GroupControl10.Controls.Add(Me.txtLB001112)
        Me.GroupControl10.Controls.Add(Me.txtLB001111)
        Me.GroupControl10.Controls.Add(Me.txtLB001110)
        Me.GroupControl10.Controls.Add(Me.txtLB001109)
        Me.GroupControl10.Controls.Add(Me.txtLB001108)
        Me.GroupControl10.Controls.Add(Me.txtLB001107)
        Me.GroupControl10.Controls.Add(Me.txtLB001106)
        Me.GroupControl10.Controls.Add(Me.cmbLB001104)
        Me.GroupControl10.Controls.Add(Me.chkLB001103)
        Me.GroupControl10.Controls.Add(Me.txtLB001101)
        Me.GroupControl10.Controls.Add(Me.txtLB001105)
        Me.GroupControl10.Controls.Add(Me.chkLB001102)
        Me.GroupControl10.Controls.Add(Me.Label716)
        Me.GroupControl10.Controls.Add(Me.Label717)
        Me.GroupControl10.Controls.Add(Me.Label718)
        Me.GroupControl10.Controls.Add(Me.Label719)
        Me.GroupControl10.Controls.Add(Me.Label720)
        Me.GroupControl10.Controls.Add(Me.Label721)
        Me.GroupControl10.Controls.Add(Me.Label722)
        Me.GroupControl10.Controls.Add(Me.Label723)
        Me.GroupControl10.Controls.Add(Me.Label724)
        Me.GroupControl10.Controls.Add(Me.Label725)
        Me.GroupControl10.Controls.Add(Me.Label726)
        Me.GroupControl10.Controls.Add(Me.Label727)
        Me.GroupControl10.Controls.Add(Me.Label728)
        Me.GroupControl10.GroupStyle = DevExpress.Utils.GroupStyle.Light
        Me.GroupControl10.Location = New System.Drawing.Point(3, 197)
        Me.GroupControl10.Name = "GroupControl10"
        Me.GroupControl10.Size = New System.Drawing.Size(1238, 133)
        Me.GroupControl10.TabIndex = 2
        '
        'txtLB001122
        '
        Me.txtLB001122.Location = New System.Drawing.Point(856, 107)
        Me.txtLB001122.Name = "txtLB001122"
        Me.txtLB001122.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001122.Properties.MaxLength = 18
        Me.txtLB001122.Size = New System.Drawing.Size(152, 20)
        Me.txtLB001122.TabIndex = 42
        '
        'Label917
        '
        Me.Label917.AutoSize = True
        Me.Label917.Location = New System.Drawing.Point(762, 110)
        Me.Label917.Name = "Label917"
        Me.Label917.Size = New System.Drawing.Size(88, 13)
        Me.Label917.TabIndex = 41
        Me.Label917.Text = "122 - Codice CIN"
        '
        'chkLB001121
        '
        Me.chkLB001121.Location = New System.Drawing.Point(579, 107)
        Me.chkLB001121.Name = "chkLB001121"
        Me.chkLB001121.Properties.Caption = "121 - Locatore non proprietario"
        Me.chkLB001121.Size = New System.Drawing.Size(240, 20)
        Me.chkLB001121.TabIndex = 38
        '
        'txtLB001120
        '
        Me.txtLB001120.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtLB001120.Location = New System.Drawing.Point(413, 106)
        Me.txtLB001120.Name = "txtLB001120"
        Me.txtLB001120.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLB001120.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtLB001120.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtLB001120.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtLB001120.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtLB001120.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtLB001120.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtLB001120.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtLB001120.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        CType(Me.txtLB001120.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtLB001120.Properties.MaxLength = 11
        Me.txtLB001120.Properties.NullText = "0"
        Me.txtLB001120.Properties.NullValuePrompt = "0"
        Me.txtLB001120.Properties.UseMaskAsDisplayFormat = True
        Me.txtLB001120.Size = New System.Drawing.Size(140, 20)
        Me.txtLB001120.TabIndex = 37
        '
        'txtLB001119
        '
        Me.txtLB001119.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtLB001119.Location = New System.Drawing.Point(142, 106)
        Me.txtLB001119.Name = "txtLB001119"
        Me.txtLB001119.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLB001119.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtLB001119.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtLB001119.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtLB001119.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtLB001119.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtLB001119.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtLB001119.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtLB001119.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        CType(Me.txtLB001119.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtLB001119.Properties.MaxLength = 11
        Me.txtLB001119.Properties.NullText = "0"
        Me.txtLB001119.Properties.NullValuePrompt = "0"
        Me.txtLB001119.Properties.UseMaskAsDisplayFormat = True
        Me.txtLB001119.Size = New System.Drawing.Size(140, 20)
        Me.txtLB001119.TabIndex = 35
        '
        'txtLB001113
        '
        Me.txtLB001113.Location = New System.Drawing.Point(733, 80)
        Me.txtLB001113.Name = "txtLB001113"
        Me.txtLB001113.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLB001113.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtLB001113.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001113.Properties.MaxLength = 16
        Me.txtLB001113.Size = New System.Drawing.Size(60, 20)
        Me.txtLB001113.TabIndex = 23
        '
        'txtLB001112
        '
        Me.txtLB001112.Location = New System.Drawing.Point(656, 80)
        Me.txtLB001112.Name = "txtLB001112"
        Me.txtLB001112.Properties.Appearance.Options.UseTextOptions = True
End Sub
End Class
