Partial Class frmCU
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart23()
        Me.GroupControl25.Controls.Add(Me.chkDB601001)
        Me.GroupControl25.Location = New System.Drawing.Point(4, 3)
        Me.GroupControl25.Name = "GroupControl25"
        Me.GroupControl25.Size = New System.Drawing.Size(1237, 288)
        Me.GroupControl25.TabIndex = 0
        Me.GroupControl25.Text = "DATI RELATIVI AL CONIUGE E AI FAMILIARI A CARICO"
        '
        'udDB609010
        '
        Me.udDB609010.Location = New System.Drawing.Point(679, 258)
        Me.udDB609010.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.udDB609010.Name = "udDB609010"
        Me.udDB609010.Size = New System.Drawing.Size(47, 21)
        Me.udDB609010.TabIndex = 74
        Me.udDB609010.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'udDB608010
        '
        Me.udDB608010.Location = New System.Drawing.Point(679, 232)
        Me.udDB608010.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.udDB608010.Name = "udDB608010"
        Me.udDB608010.Size = New System.Drawing.Size(47, 21)
        Me.udDB608010.TabIndex = 66
        Me.udDB608010.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'udDB607010
        '
        Me.udDB607010.Location = New System.Drawing.Point(679, 206)
        Me.udDB607010.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.udDB607010.Name = "udDB607010"
        Me.udDB607010.Size = New System.Drawing.Size(47, 21)
        Me.udDB607010.TabIndex = 58
        Me.udDB607010.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'udDB606010
        '
        Me.udDB606010.Location = New System.Drawing.Point(679, 180)
        Me.udDB606010.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.udDB606010.Name = "udDB606010"
        Me.udDB606010.Size = New System.Drawing.Size(47, 21)
        Me.udDB606010.TabIndex = 50
        Me.udDB606010.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'udDB605010
        '
        Me.udDB605010.Location = New System.Drawing.Point(679, 154)
        Me.udDB605010.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.udDB605010.Name = "udDB605010"
        Me.udDB605010.Size = New System.Drawing.Size(47, 21)
        Me.udDB605010.TabIndex = 42
        Me.udDB605010.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'udDB604010
        '
        Me.udDB604010.Location = New System.Drawing.Point(679, 128)
        Me.udDB604010.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.udDB604010.Name = "udDB604010"
        Me.udDB604010.Size = New System.Drawing.Size(47, 21)
        Me.udDB604010.TabIndex = 34
        Me.udDB604010.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'udDB603010
        '
        Me.udDB603010.Location = New System.Drawing.Point(679, 102)
        Me.udDB603010.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.udDB603010.Name = "udDB603010"
        Me.udDB603010.Size = New System.Drawing.Size(47, 21)
        Me.udDB603010.TabIndex = 26
        Me.udDB603010.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'udDB602010
        '
        Me.udDB602010.Location = New System.Drawing.Point(679, 76)
        Me.udDB602010.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.udDB602010.Name = "udDB602010"
        Me.udDB602010.Size = New System.Drawing.Size(47, 21)
        Me.udDB602010.TabIndex = 18
        Me.udDB602010.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label808
        '
        Me.Label808.BackColor = System.Drawing.Color.Transparent
        Me.Label808.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label808.Location = New System.Drawing.Point(647, 23)
        Me.Label808.Name = "Label808"
        Me.Label808.Size = New System.Drawing.Size(130, 41)
        Me.Label808.TabIndex = 9
        Me.Label808.Text = "N. MESI DETRAZ. FIGLI" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "da 21 anni o più" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ma inferiori a 30"
        Me.Label808.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'chkDB609008
        '
        Me.chkDB609008.Location = New System.Drawing.Point(583, 259)
        Me.chkDB609008.Name = "chkDB609008"
        Me.chkDB609008.Properties.Caption = ""
        Me.chkDB609008.Size = New System.Drawing.Size(27, 20)
        Me.chkDB609008.TabIndex = 73
        '
        'chkDB609B07
        '
        Me.chkDB609B07.Location = New System.Drawing.Point(445, 261)
        Me.chkDB609B07.Name = "chkDB609B07"
        Me.chkDB609B07.Properties.Caption = "Coniuge mancante"
        Me.chkDB609B07.Size = New System.Drawing.Size(114, 20)
        Me.chkDB609B07.TabIndex = 72
        '
        'txtDB609A07
        '
        Me.txtDB609A07.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB609A07.Location = New System.Drawing.Point(362, 261)
        Me.txtDB609A07.Name = "txtDB609A07"
        Me.txtDB609A07.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB609A07.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB609A07.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB609A07.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB609A07.Properties.MaskSettings.Set("mask", "f3")
        Me.txtDB609A07.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB609A07.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB609A07.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB609A07.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Sign)
        Me.txtDB609A07.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB609A07.Properties.MaxLength = 11
        Me.txtDB609A07.Properties.NullText = "0"
        Me.txtDB609A07.Properties.NullValuePrompt = "0"
        Me.txtDB609A07.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB609A07.Size = New System.Drawing.Size(77, 20)
        Me.txtDB609A07.TabIndex = 71
        '
        'udDB609006
        '
        Me.udDB609006.Location = New System.Drawing.Point(309, 260)
        Me.udDB609006.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.udDB609006.Name = "udDB609006"
        Me.udDB609006.Size = New System.Drawing.Size(47, 21)
        Me.udDB609006.TabIndex = 70
        Me.udDB609006.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDB609005
        '
        Me.txtDB609005.Location = New System.Drawing.Point(143, 259)
        Me.txtDB609005.Name = "txtDB609005"
        Me.txtDB609005.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB609005.Properties.MaxLength = 16
        Me.txtDB609005.Size = New System.Drawing.Size(160, 20)
        Me.txtDB609005.TabIndex = 69
        '
        'cmbDB609001
        '
        Me.cmbDB609001.Location = New System.Drawing.Point(25, 259)
        Me.cmbDB609001.Name = "cmbDB609001"
        Me.cmbDB609001.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbDB609001.Size = New System.Drawing.Size(53, 20)
        Me.cmbDB609001.TabIndex = 68
        '
        'chkDB608008
        '
        Me.chkDB608008.Location = New System.Drawing.Point(583, 233)
        Me.chkDB608008.Name = "chkDB608008"
        Me.chkDB608008.Properties.Caption = ""
        Me.chkDB608008.Size = New System.Drawing.Size(27, 20)
        Me.chkDB608008.TabIndex = 65
        '
        'chkDB608B07
        '
        Me.chkDB608B07.Location = New System.Drawing.Point(445, 235)
        Me.chkDB608B07.Name = "chkDB608B07"
        Me.chkDB608B07.Properties.Caption = "Coniuge mancante"
        Me.chkDB608B07.Size = New System.Drawing.Size(114, 20)
        Me.chkDB608B07.TabIndex = 64
        '
        'txtDB608A07
        '
        Me.txtDB608A07.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB608A07.Location = New System.Drawing.Point(362, 235)
        Me.txtDB608A07.Name = "txtDB608A07"
        Me.txtDB608A07.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB608A07.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB608A07.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB608A07.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB608A07.Properties.MaskSettings.Set("mask", "f3")
        Me.txtDB608A07.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB608A07.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB608A07.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB608A07.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Sign)
        Me.txtDB608A07.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB608A07.Properties.MaxLength = 11
        Me.txtDB608A07.Properties.NullText = "0"
        Me.txtDB608A07.Properties.NullValuePrompt = "0"
        Me.txtDB608A07.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB608A07.Size = New System.Drawing.Size(77, 20)
        Me.txtDB608A07.TabIndex = 63
        '
        'udDB608006
        '
        Me.udDB608006.Location = New System.Drawing.Point(309, 234)
        Me.udDB608006.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.udDB608006.Name = "udDB608006"
        Me.udDB608006.Size = New System.Drawing.Size(47, 21)
        Me.udDB608006.TabIndex = 62
        Me.udDB608006.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDB608005
        '
        Me.txtDB608005.Location = New System.Drawing.Point(143, 233)
        Me.txtDB608005.Name = "txtDB608005"
        Me.txtDB608005.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB608005.Properties.MaxLength = 16
        Me.txtDB608005.Size = New System.Drawing.Size(160, 20)
        Me.txtDB608005.TabIndex = 61
        '
        'cmbDB608001
        '
        Me.cmbDB608001.Location = New System.Drawing.Point(25, 233)
        Me.cmbDB608001.Name = "cmbDB608001"
        Me.cmbDB608001.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbDB608001.Size = New System.Drawing.Size(53, 20)
        Me.cmbDB608001.TabIndex = 60
        '
        'chkDB607008
        '
        Me.chkDB607008.Location = New System.Drawing.Point(583, 207)
        Me.chkDB607008.Name = "chkDB607008"
        Me.chkDB607008.Properties.Caption = ""
        Me.chkDB607008.Size = New System.Drawing.Size(27, 20)
        Me.chkDB607008.TabIndex = 57
        '
        'chkDB607B07
        '
        Me.chkDB607B07.Location = New System.Drawing.Point(445, 209)
        Me.chkDB607B07.Name = "chkDB607B07"
        Me.chkDB607B07.Properties.Caption = "Coniuge mancante"
        Me.chkDB607B07.Size = New System.Drawing.Size(114, 20)
        Me.chkDB607B07.TabIndex = 56
        '
        'txtDB607A07
        '
        Me.txtDB607A07.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB607A07.Location = New System.Drawing.Point(362, 209)
        Me.txtDB607A07.Name = "txtDB607A07"
        Me.txtDB607A07.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB607A07.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB607A07.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB607A07.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB607A07.Properties.MaskSettings.Set("mask", "f3")
        Me.txtDB607A07.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB607A07.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB607A07.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB607A07.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Sign)
        Me.txtDB607A07.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB607A07.Properties.MaxLength = 11
        Me.txtDB607A07.Properties.NullText = "0"
        Me.txtDB607A07.Properties.NullValuePrompt = "0"
        Me.txtDB607A07.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB607A07.Size = New System.Drawing.Size(77, 20)
        Me.txtDB607A07.TabIndex = 55
        '
        'udDB607006
        '
        Me.udDB607006.Location = New System.Drawing.Point(309, 208)
        Me.udDB607006.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.udDB607006.Name = "udDB607006"
        Me.udDB607006.Size = New System.Drawing.Size(47, 21)
        Me.udDB607006.TabIndex = 54
        Me.udDB607006.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDB607005
        '
        Me.txtDB607005.Location = New System.Drawing.Point(143, 207)
        Me.txtDB607005.Name = "txtDB607005"
        Me.txtDB607005.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB607005.Properties.MaxLength = 16
        Me.txtDB607005.Size = New System.Drawing.Size(160, 20)
        Me.txtDB607005.TabIndex = 53
        '
        'cmbDB607001
        '
        Me.cmbDB607001.Location = New System.Drawing.Point(25, 207)
        Me.cmbDB607001.Name = "cmbDB607001"
        Me.cmbDB607001.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbDB607001.Size = New System.Drawing.Size(53, 20)
        Me.cmbDB607001.TabIndex = 52
        '
        'chkDB606008
        '
        Me.chkDB606008.Location = New System.Drawing.Point(583, 181)
        Me.chkDB606008.Name = "chkDB606008"
        Me.chkDB606008.Properties.Caption = ""
        Me.chkDB606008.Size = New System.Drawing.Size(27, 20)
        Me.chkDB606008.TabIndex = 49
        '
        'chkDB606B07
        '
        Me.chkDB606B07.Location = New System.Drawing.Point(445, 183)
        Me.chkDB606B07.Name = "chkDB606B07"
        Me.chkDB606B07.Properties.Caption = "Coniuge mancante"
        Me.chkDB606B07.Size = New System.Drawing.Size(114, 20)
        Me.chkDB606B07.TabIndex = 48
        '
        'txtDB606A07
        '
        Me.txtDB606A07.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB606A07.Location = New System.Drawing.Point(362, 183)
        Me.txtDB606A07.Name = "txtDB606A07"
        Me.txtDB606A07.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB606A07.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB606A07.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB606A07.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB606A07.Properties.MaskSettings.Set("mask", "f3")
        Me.txtDB606A07.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB606A07.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB606A07.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB606A07.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Sign)
        Me.txtDB606A07.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB606A07.Properties.MaxLength = 11
        Me.txtDB606A07.Properties.NullText = "0"
        Me.txtDB606A07.Properties.NullValuePrompt = "0"
        Me.txtDB606A07.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB606A07.Size = New System.Drawing.Size(77, 20)
        Me.txtDB606A07.TabIndex = 47
        '
        'udDB606006
        '
        Me.udDB606006.Location = New System.Drawing.Point(309, 182)
        Me.udDB606006.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.udDB606006.Name = "udDB606006"
        Me.udDB606006.Size = New System.Drawing.Size(47, 21)
        Me.udDB606006.TabIndex = 46
        Me.udDB606006.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDB606005
        '
        Me.txtDB606005.Location = New System.Drawing.Point(143, 181)
        Me.txtDB606005.Name = "txtDB606005"
        Me.txtDB606005.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB606005.Properties.MaxLength = 16
        Me.txtDB606005.Size = New System.Drawing.Size(160, 20)
        Me.txtDB606005.TabIndex = 45
        '
        'cmbDB606001
        '
        Me.cmbDB606001.Location = New System.Drawing.Point(25, 181)
        Me.cmbDB606001.Name = "cmbDB606001"
        Me.cmbDB606001.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbDB606001.Size = New System.Drawing.Size(53, 20)
        Me.cmbDB606001.TabIndex = 44
        '
        'chkDB605008
        '
        Me.chkDB605008.Location = New System.Drawing.Point(583, 155)
        Me.chkDB605008.Name = "chkDB605008"
        Me.chkDB605008.Properties.Caption = ""
        Me.chkDB605008.Size = New System.Drawing.Size(27, 20)
        Me.chkDB605008.TabIndex = 41
        '
        'chkDB605B07
        '
        Me.chkDB605B07.Location = New System.Drawing.Point(445, 157)
        Me.chkDB605B07.Name = "chkDB605B07"
        Me.chkDB605B07.Properties.Caption = "Coniuge mancante"
        Me.chkDB605B07.Size = New System.Drawing.Size(114, 20)
        Me.chkDB605B07.TabIndex = 40
        '
        'txtDB605A07
        '
        Me.txtDB605A07.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB605A07.Location = New System.Drawing.Point(362, 157)
        Me.txtDB605A07.Name = "txtDB605A07"
        Me.txtDB605A07.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB605A07.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB605A07.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB605A07.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB605A07.Properties.MaskSettings.Set("mask", "f3")
        Me.txtDB605A07.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB605A07.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB605A07.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB605A07.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Sign)
        Me.txtDB605A07.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB605A07.Properties.MaxLength = 11
        Me.txtDB605A07.Properties.NullText = "0"
        Me.txtDB605A07.Properties.NullValuePrompt = "0"
        Me.txtDB605A07.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB605A07.Size = New System.Drawing.Size(77, 20)
        Me.txtDB605A07.TabIndex = 39
        '
        'udDB605006
        '
        Me.udDB605006.Location = New System.Drawing.Point(309, 156)
        Me.udDB605006.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.udDB605006.Name = "udDB605006"
        Me.udDB605006.Size = New System.Drawing.Size(47, 21)
        Me.udDB605006.TabIndex = 38
        Me.udDB605006.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDB605005
        '
        Me.txtDB605005.Location = New System.Drawing.Point(143, 155)
        Me.txtDB605005.Name = "txtDB605005"
        Me.txtDB605005.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB605005.Properties.MaxLength = 16
        Me.txtDB605005.Size = New System.Drawing.Size(160, 20)
        Me.txtDB605005.TabIndex = 37
        '
        'cmbDB605001
        '
        Me.cmbDB605001.Location = New System.Drawing.Point(25, 155)
        Me.cmbDB605001.Name = "cmbDB605001"
        Me.cmbDB605001.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbDB605001.Size = New System.Drawing.Size(53, 20)
        Me.cmbDB605001.TabIndex = 36
        '
        'chkDB604008
        '
        Me.chkDB604008.Location = New System.Drawing.Point(583, 129)
        Me.chkDB604008.Name = "chkDB604008"
        Me.chkDB604008.Properties.Caption = ""
        Me.chkDB604008.Size = New System.Drawing.Size(27, 20)
        Me.chkDB604008.TabIndex = 33
        '
        'chkDB604B07
        '
        Me.chkDB604B07.Location = New System.Drawing.Point(445, 131)
        Me.chkDB604B07.Name = "chkDB604B07"
        Me.chkDB604B07.Properties.Caption = "Coniuge mancante"
        Me.chkDB604B07.Size = New System.Drawing.Size(114, 20)
        Me.chkDB604B07.TabIndex = 32
        '
        'txtDB604A07
        '
        Me.txtDB604A07.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB604A07.Location = New System.Drawing.Point(362, 131)
        Me.txtDB604A07.Name = "txtDB604A07"
        Me.txtDB604A07.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB604A07.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB604A07.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB604A07.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB604A07.Properties.MaskSettings.Set("mask", "f3")
        Me.txtDB604A07.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB604A07.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB604A07.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB604A07.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Sign)
        Me.txtDB604A07.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB604A07.Properties.MaxLength = 11
        Me.txtDB604A07.Properties.NullText = "0"
        Me.txtDB604A07.Properties.NullValuePrompt = "0"
        Me.txtDB604A07.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB604A07.Size = New System.Drawing.Size(77, 20)
        Me.txtDB604A07.TabIndex = 31
        '
        'udDB604006
        '
        Me.udDB604006.Location = New System.Drawing.Point(309, 130)
        Me.udDB604006.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.udDB604006.Name = "udDB604006"
        Me.udDB604006.Size = New System.Drawing.Size(47, 21)
        Me.udDB604006.TabIndex = 30
        Me.udDB604006.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDB604005
        '
        Me.txtDB604005.Location = New System.Drawing.Point(143, 129)
        Me.txtDB604005.Name = "txtDB604005"
        Me.txtDB604005.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB604005.Properties.MaxLength = 16
        Me.txtDB604005.Size = New System.Drawing.Size(160, 20)
        Me.txtDB604005.TabIndex = 29
        '
        'cmbDB604001
        '
        Me.cmbDB604001.Location = New System.Drawing.Point(25, 129)
        Me.cmbDB604001.Name = "cmbDB604001"
        Me.cmbDB604001.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbDB604001.Size = New System.Drawing.Size(53, 20)
        Me.cmbDB604001.TabIndex = 28
        '
        'chkDB603008
        '
        Me.chkDB603008.Location = New System.Drawing.Point(583, 103)
        Me.chkDB603008.Name = "chkDB603008"
        Me.chkDB603008.Properties.Caption = ""
        Me.chkDB603008.Size = New System.Drawing.Size(27, 20)
        Me.chkDB603008.TabIndex = 25
        '
        'chkDB603B07
        '
        Me.chkDB603B07.Location = New System.Drawing.Point(445, 105)
        Me.chkDB603B07.Name = "chkDB603B07"
        Me.chkDB603B07.Properties.Caption = "Coniuge mancante"
        Me.chkDB603B07.Size = New System.Drawing.Size(114, 20)
        Me.chkDB603B07.TabIndex = 24
        '
        'txtDB603A07
        '
        Me.txtDB603A07.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB603A07.Location = New System.Drawing.Point(362, 105)
        Me.txtDB603A07.Name = "txtDB603A07"
        Me.txtDB603A07.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB603A07.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB603A07.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB603A07.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB603A07.Properties.MaskSettings.Set("mask", "f3")
        Me.txtDB603A07.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB603A07.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB603A07.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB603A07.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Sign)
        Me.txtDB603A07.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB603A07.Properties.MaxLength = 11
        Me.txtDB603A07.Properties.NullText = "0"
        Me.txtDB603A07.Properties.NullValuePrompt = "0"
        Me.txtDB603A07.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB603A07.Size = New System.Drawing.Size(77, 20)
        Me.txtDB603A07.TabIndex = 23
        '
        'udDB603006
        '
        Me.udDB603006.Location = New System.Drawing.Point(309, 104)
        Me.udDB603006.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.udDB603006.Name = "udDB603006"
        Me.udDB603006.Size = New System.Drawing.Size(47, 21)
        Me.udDB603006.TabIndex = 22
        Me.udDB603006.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDB603005
        '
        Me.txtDB603005.Location = New System.Drawing.Point(143, 103)
        Me.txtDB603005.Name = "txtDB603005"
        Me.txtDB603005.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB603005.Properties.MaxLength = 16
        Me.txtDB603005.Size = New System.Drawing.Size(160, 20)
        Me.txtDB603005.TabIndex = 21
        '
        'cmbDB603001
        '
        Me.cmbDB603001.Location = New System.Drawing.Point(25, 103)
        Me.cmbDB603001.Name = "cmbDB603001"
        Me.cmbDB603001.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbDB603001.Size = New System.Drawing.Size(53, 20)
        Me.cmbDB603001.TabIndex = 20
        '
        'chkDB602008
        '
        Me.chkDB602008.Location = New System.Drawing.Point(583, 77)
        Me.chkDB602008.Name = "chkDB602008"
        Me.chkDB602008.Properties.Caption = ""
        Me.chkDB602008.Size = New System.Drawing.Size(27, 20)
        Me.chkDB602008.TabIndex = 17
        '
        'chkDB602B07
        '
        Me.chkDB602B07.Location = New System.Drawing.Point(445, 79)
        Me.chkDB602B07.Name = "chkDB602B07"
        Me.chkDB602B07.Properties.Caption = "Coniuge mancante"
        Me.chkDB602B07.Size = New System.Drawing.Size(114, 20)
        Me.chkDB602B07.TabIndex = 16
        '
        'txtDB602A07
        '
        Me.txtDB602A07.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB602A07.Location = New System.Drawing.Point(362, 79)
        Me.txtDB602A07.Name = "txtDB602A07"
        Me.txtDB602A07.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB602A07.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB602A07.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB602A07.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB602A07.Properties.MaskSettings.Set("mask", "f3")
        Me.txtDB602A07.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB602A07.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB602A07.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB602A07.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Sign)
        Me.txtDB602A07.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB602A07.Properties.MaxLength = 11
        Me.txtDB602A07.Properties.NullText = "0"
        Me.txtDB602A07.Properties.NullValuePrompt = "0"
        Me.txtDB602A07.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB602A07.Size = New System.Drawing.Size(77, 20)
        Me.txtDB602A07.TabIndex = 15
        '
        'udDB602006
        '
        Me.udDB602006.Location = New System.Drawing.Point(309, 78)
        Me.udDB602006.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.udDB602006.Name = "udDB602006"
        Me.udDB602006.Size = New System.Drawing.Size(47, 21)
        Me.udDB602006.TabIndex = 14
        Me.udDB602006.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDB602005
        '
        Me.txtDB602005.Location = New System.Drawing.Point(143, 77)
        Me.txtDB602005.Name = "txtDB602005"
        Me.txtDB602005.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB602005.Properties.MaxLength = 16
        Me.txtDB602005.Size = New System.Drawing.Size(160, 20)
        Me.txtDB602005.TabIndex = 13
        '
        'cmbDB602001
        '
        Me.cmbDB602001.Location = New System.Drawing.Point(25, 77)
        Me.cmbDB602001.Name = "cmbDB602001"
        Me.cmbDB602001.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbDB602001.Size = New System.Drawing.Size(53, 20)
        Me.cmbDB602001.TabIndex = 11
        '
        'udDB601006
        '
        Me.udDB601006.Location = New System.Drawing.Point(309, 52)
        Me.udDB601006.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.udDB601006.Name = "udDB601006"
        Me.udDB601006.Size = New System.Drawing.Size(47, 21)
        Me.udDB601006.TabIndex = 6
        Me.udDB601006.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDB601005
        '
        Me.txtDB601005.Location = New System.Drawing.Point(143, 51)
        Me.txtDB601005.Name = "txtDB601005"
        Me.txtDB601005.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB601005.Properties.MaxLength = 16
        Me.txtDB601005.Size = New System.Drawing.Size(160, 20)
        Me.txtDB601005.TabIndex = 4
        '
        'Label233
        '
        Me.Label233.AutoSize = True
        Me.Label233.Location = New System.Drawing.Point(79, 80)
        Me.Label233.Name = "Label233"
        Me.Label233.Size = New System.Drawing.Size(58, 13)
        Me.Label233.TabIndex = 12
        Me.Label233.Text = "Primo figlio"
        '
        'Label218
        '
        Me.Label218.AutoSize = True
        Me.Label218.Location = New System.Drawing.Point(6, 262)
        Me.Label218.Name = "Label218"
        Me.Label218.Size = New System.Drawing.Size(13, 13)
        Me.Label218.TabIndex = 67
        Me.Label218.Text = "9"
        '
        'Label217
        '
        Me.Label217.AutoSize = True
        Me.Label217.Location = New System.Drawing.Point(8, 236)
        Me.Label217.Name = "Label217"
        Me.Label217.Size = New System.Drawing.Size(13, 13)
        Me.Label217.TabIndex = 59
        Me.Label217.Text = "8"
        '
        'Label216
        '
        Me.Label216.AutoSize = True
        Me.Label216.Location = New System.Drawing.Point(8, 210)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(13, 13)
        Me.Label216.TabIndex = 51
        Me.Label216.Text = "7"
        '
        'Label215
        '
        Me.Label215.AutoSize = True
        Me.Label215.Location = New System.Drawing.Point(8, 184)
        Me.Label215.Name = "Label215"
        Me.Label215.Size = New System.Drawing.Size(13, 13)
        Me.Label215.TabIndex = 43
        Me.Label215.Text = "6"
        '
        'Label214
        '
        Me.Label214.AutoSize = True
        Me.Label214.Location = New System.Drawing.Point(6, 158)
        Me.Label214.Name = "Label214"
        Me.Label214.Size = New System.Drawing.Size(13, 13)
        Me.Label214.TabIndex = 35
        Me.Label214.Text = "5"
        '
        'Label213
        '
        Me.Label213.AutoSize = True
        Me.Label213.Location = New System.Drawing.Point(6, 132)
        Me.Label213.Name = "Label213"
        Me.Label213.Size = New System.Drawing.Size(13, 13)
        Me.Label213.TabIndex = 27
        Me.Label213.Text = "4"
        '
        'Label212
        '
        Me.Label212.AutoSize = True
        Me.Label212.Location = New System.Drawing.Point(8, 106)
        Me.Label212.Name = "Label212"
        Me.Label212.Size = New System.Drawing.Size(13, 13)
        Me.Label212.TabIndex = 19
        Me.Label212.Text = "3"
        '
        'Label211
        '
        Me.Label211.AutoSize = True
        Me.Label211.Location = New System.Drawing.Point(6, 80)
        Me.Label211.Name = "Label211"
        Me.Label211.Size = New System.Drawing.Size(13, 13)
        Me.Label211.TabIndex = 10
        Me.Label211.Text = "2"
        '
        'Label210
        '
        Me.Label210.AutoSize = True
        Me.Label210.Location = New System.Drawing.Point(7, 54)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(13, 13)
        Me.Label210.TabIndex = 1
        Me.Label210.Text = "1"
        '
        'Label237
        '
        Me.Label237.BackColor = System.Drawing.Color.Transparent
        Me.Label237.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label237.Location = New System.Drawing.Point(549, 22)
        Me.Label237.Name = "Label237"
        Me.Label237.Size = New System.Drawing.Size(92, 27)
        Me.Label237.TabIndex = 8
        Me.Label237.Text = "Detrazione 100% affidamento figli"
        Me.Label237.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label236
        '
        Me.Label236.BackColor = System.Drawing.Color.Transparent
        Me.Label236.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label236.Location = New System.Drawing.Point(362, 22)
        Me.Label236.Name = "Label236"
        Me.Label236.Size = New System.Drawing.Size(107, 27)
        Me.Label236.TabIndex = 7
        Me.Label236.Text = "Percentuale di detrazione spettante"
        Me.Label236.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label232
        '
        Me.Label232.BackColor = System.Drawing.Color.Transparent
        Me.Label232.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label232.Location = New System.Drawing.Point(309, 23)
        Me.Label232.Name = "Label232"
        Me.Label232.Size = New System.Drawing.Size(47, 27)
        Me.Label232.TabIndex = 5
        Me.Label232.Text = "N. Mesi carico"
        Me.Label232.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label231
        '
        Me.Label231.AutoSize = True
        Me.Label231.Location = New System.Drawing.Point(140, 35)
        Me.Label231.Name = "Label231"
        Me.Label231.Size = New System.Drawing.Size(72, 13)
        Me.Label231.TabIndex = 3
        Me.Label231.Text = "Codice fiscale"
        '
        'Label209
        '
        Me.Label209.AutoSize = True
        Me.Label209.Location = New System.Drawing.Point(7, 35)
        Me.Label209.Name = "Label209"
        Me.Label209.Size = New System.Drawing.Size(113, 13)
        Me.Label209.TabIndex = 0
        Me.Label209.Text = "Relazione di parentela"
        '
        'chkDB601001
        '
        Me.chkDB601001.Location = New System.Drawing.Point(26, 51)
        Me.chkDB601001.Name = "chkDB601001"
        Me.chkDB601001.Properties.Caption = "Coniuge"
        Me.chkDB601001.Size = New System.Drawing.Size(68, 20)
        Me.chkDB601001.TabIndex = 2
        '
        'UiTabPageG11
        '
        Me.UiTabPageG11.Controls.Add(Me.GroupControl72)
        Me.UiTabPageG11.Controls.Add(Me.GroupControl68)
        Me.UiTabPageG11.Controls.Add(Me.GroupControl34)
        Me.UiTabPageG11.Controls.Add(Me.GroupControl35)
        Me.UiTabPageG11.Controls.Add(Me.GroupControl26)
        Me.UiTabPageG11.Name = "UiTabPageG11"
        Me.UiTabPageG11.Size = New System.Drawing.Size(1244, 544)
        Me.UiTabPageG11.Text = "FISCALI pag.11"
        '
        'GroupControl72
        '
        Me.GroupControl72.Controls.Add(Me.Label840)
        Me.GroupControl72.Controls.Add(Me.txtDB001739)
        Me.GroupControl72.Controls.Add(Me.cmbDB001737)
        Me.GroupControl72.Controls.Add(Me.Label841)
        Me.GroupControl72.Controls.Add(Me.Label888)
        Me.GroupControl72.Controls.Add(Me.txtDB001740)
        Me.GroupControl72.Controls.Add(Me.Label891)
        Me.GroupControl72.Controls.Add(Me.txtDB001738)
        Me.GroupControl72.Controls.Add(Me.txtDB001736)
        Me.GroupControl72.Controls.Add(Me.txtDB001735)
        Me.GroupControl72.Controls.Add(Me.Label947)
        Me.GroupControl72.Controls.Add(Me.Label948)
        Me.GroupControl72.Controls.Add(Me.Label949)
        Me.GroupControl72.Controls.Add(Me.txtDB001734)
        Me.GroupControl72.Controls.Add(Me.Label950)
        Me.GroupControl72.Controls.Add(Me.txtDB001733)
        Me.GroupControl72.Controls.Add(Me.Label951)
        Me.GroupControl72.Controls.Add(Me.txtDB001732)
        Me.GroupControl72.Controls.Add(Me.cmbDB001731)
        Me.GroupControl72.Controls.Add(Me.Label946)
        Me.GroupControl72.Controls.Add(Me.Label945)
        Me.GroupControl72.Controls.Add(Me.txtDB001726)
        Me.GroupControl72.Controls.Add(Me.cmbDB001724)
        Me.GroupControl72.Controls.Add(Me.Label944)
        Me.GroupControl72.Controls.Add(Me.txtDB001723)
        Me.GroupControl72.Controls.Add(Me.txtDB001722)
        Me.GroupControl72.Controls.Add(Me.Label942)
        Me.GroupControl72.Controls.Add(Me.Label943)
        Me.GroupControl72.Controls.Add(Me.Label941)
        Me.GroupControl72.Controls.Add(Me.txtDB001721)
        Me.GroupControl72.Controls.Add(Me.Label940)
        Me.GroupControl72.Controls.Add(Me.txtDB001720)
        Me.GroupControl72.Controls.Add(Me.Label939)
        Me.GroupControl72.Controls.Add(Me.txtDB001719)
        Me.GroupControl72.Controls.Add(Me.cmbDB001718)
        Me.GroupControl72.Controls.Add(Me.Label938)
        Me.GroupControl72.Controls.Add(Me.txtDB001741)
        Me.GroupControl72.Controls.Add(Me.Label895)
        Me.GroupControl72.Controls.Add(Me.Label893)
        Me.GroupControl72.Controls.Add(Me.txtDB001728)
        Me.GroupControl72.Controls.Add(Me.Label890)
        Me.GroupControl72.Controls.Add(Me.txtDB001727)
        Me.GroupControl72.Controls.Add(Me.Label889)
        Me.GroupControl72.Controls.Add(Me.txtDB001725)
        Me.GroupControl72.Location = New System.Drawing.Point(3, 3)
        Me.GroupControl72.Name = "GroupControl72"
        Me.GroupControl72.Size = New System.Drawing.Size(1238, 139)
        Me.GroupControl72.TabIndex = 4
        Me.GroupControl72.Text = "SOMMA CHE NON CONCORRE ALLA FORMAZIONE DEL REDDITO"
        '
        'Label840
        '
        Me.Label840.BackColor = System.Drawing.Color.Transparent
        Me.Label840.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label840.Location = New System.Drawing.Point(879, 80)
        Me.Label840.Name = "Label840"
        Me.Label840.Size = New System.Drawing.Size(69, 29)
        Me.Label840.TabIndex = 110
        Me.Label840.Text = "739 - Somma non erogata"
        Me.Label840.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001739
        '
        Me.txtDB001739.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001739.Location = New System.Drawing.Point(879, 112)
        Me.txtDB001739.Name = "txtDB001739"
        Me.txtDB001739.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001739.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001739.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001739.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001739.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001739.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001739.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001739.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001739.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Sign)
        Me.txtDB001739.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001739.Properties.MaxLength = 11
        Me.txtDB001739.Properties.NullText = "0"
        Me.txtDB001739.Properties.NullValuePrompt = "0"
        Me.txtDB001739.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001739.Size = New System.Drawing.Size(68, 20)
        Me.txtDB001739.TabIndex = 109
        '
        'cmbDB001737
        '
        Me.cmbDB001737.Location = New System.Drawing.Point(735, 111)
        Me.cmbDB001737.Name = "cmbDB001737"
        Me.cmbDB001737.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbDB001737.Size = New System.Drawing.Size(53, 20)
        Me.cmbDB001737.TabIndex = 108
        '
        'Label841
        '
        Me.Label841.AutoSize = True
        Me.Label841.Location = New System.Drawing.Point(732, 95)
        Me.Label841.Name = "Label841"
        Me.Label841.Size = New System.Drawing.Size(67, 13)
        Me.Label841.TabIndex = 107
        Me.Label841.Text = "737 - Codice"
        '
        'Label888
        '
        Me.Label888.BackColor = System.Drawing.Color.Transparent
        Me.Label888.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label888.Location = New System.Drawing.Point(954, 80)
        Me.Label888.Name = "Label888"
        Me.Label888.Size = New System.Drawing.Size(101, 30)
        Me.Label888.TabIndex = 106
        Me.Label888.Text = "740 - Somma rec. entro le op. di cong."
        Me.Label888.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001740
        '
        Me.txtDB001740.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001740.Location = New System.Drawing.Point(968, 113)
        Me.txtDB001740.Name = "txtDB001740"
        Me.txtDB001740.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001740.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001740.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001740.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001740.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001740.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001740.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001740.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001740.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Sign)
        Me.txtDB001740.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001740.Properties.MaxLength = 11
        Me.txtDB001740.Properties.NullText = "0"
        Me.txtDB001740.Properties.NullValuePrompt = "0"
    End Sub

End Class
