Partial Class frmCU
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart32()
        txtDF001804.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDF001804.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDF001804.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDF001804.Properties.MaskSettings.Set("mask", "n")
        txtDF001804.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDF001804.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDF001804.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDF001804.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        txtDF001804.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDF001804.Properties.MaxLength = 11
        txtDF001804.Properties.NullText = "0"
        txtDF001804.Properties.NullValuePrompt = "0"
        txtDF001804.Properties.UseMaskAsDisplayFormat = True
        txtDF001804.Size = New System.Drawing.Size(100, 20)
        txtDF001804.TabIndex = 7
        '
        'txtDF001803
        '
        txtDF001803.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtDF001803.Location = New System.Drawing.Point(341, 53)
        txtDF001803.Name = "txtDF001803"
        txtDF001803.Properties.Appearance.Options.UseTextOptions = True
        txtDF001803.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDF001803.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDF001803.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDF001803.Properties.MaskSettings.Set("mask", "n")
        txtDF001803.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDF001803.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDF001803.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDF001803.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        txtDF001803.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDF001803.Properties.MaxLength = 11
        txtDF001803.Properties.NullText = "0"
        txtDF001803.Properties.NullValuePrompt = "0"
        txtDF001803.Properties.UseMaskAsDisplayFormat = True
        txtDF001803.Size = New System.Drawing.Size(100, 20)
        txtDF001803.TabIndex = 5
        '
        'txtDF001802
        '
        txtDF001802.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtDF001802.Location = New System.Drawing.Point(173, 53)
        txtDF001802.Name = "txtDF001802"
        txtDF001802.Properties.Appearance.Options.UseTextOptions = True
        txtDF001802.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDF001802.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDF001802.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDF001802.Properties.MaskSettings.Set("mask", "n")
        txtDF001802.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDF001802.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDF001802.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDF001802.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        txtDF001802.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDF001802.Properties.MaxLength = 11
        txtDF001802.Properties.NullText = "0"
        txtDF001802.Properties.NullValuePrompt = "0"
        txtDF001802.Properties.UseMaskAsDisplayFormat = True
        txtDF001802.Size = New System.Drawing.Size(100, 20)
        txtDF001802.TabIndex = 3
        '
        'txtDF001801
        '
        txtDF001801.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtDF001801.Location = New System.Drawing.Point(21, 53)
        txtDF001801.Name = "txtDF001801"
        txtDF001801.Properties.Appearance.Options.UseTextOptions = True
        txtDF001801.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDF001801.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDF001801.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDF001801.Properties.MaskSettings.Set("mask", "n")
        txtDF001801.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDF001801.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDF001801.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDF001801.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        txtDF001801.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDF001801.Properties.MaxLength = 11
        txtDF001801.Properties.NullText = "0"
        txtDF001801.Properties.NullValuePrompt = "0"
        txtDF001801.Properties.UseMaskAsDisplayFormat = True
        txtDF001801.Size = New System.Drawing.Size(100, 20)
        txtDF001801.TabIndex = 1
        '
        'Label478
        '
        Label478.BackColor = System.Drawing.Color.Transparent
        Label478.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label478.Location = New System.Drawing.Point(315, 129)
        Label478.Name = "Label478"
        Label478.Size = New System.Drawing.Size(152, 27)
        Label478.TabIndex = 24
        Label478.Text = "813 - TFR mat. dall’1/1/2007 e versato al fondo"
        Label478.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label479
        '
        Label479.BackColor = System.Drawing.Color.Transparent
        Label479.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label479.Location = New System.Drawing.Point(160, 129)
        Label479.Name = "Label479"
        Label479.Size = New System.Drawing.Size(152, 27)
        Label479.TabIndex = 22
        Label479.Text = "812 - TFR mat. dall’1/1/2001 al 31/12/2006 e vers. al fondo"
        Label479.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label480
        '
        Label480.BackColor = System.Drawing.Color.Transparent
        Label480.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label480.Location = New System.Drawing.Point(5, 129)
        Label480.Name = "Label480"
        Label480.Size = New System.Drawing.Size(152, 27)
        Label480.TabIndex = 20
        Label480.Text = "811 - TFR mat. fino al 31/12/2000 e ver. al f.do"
        Label480.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label481
        '
        Label481.BackColor = System.Drawing.Color.Transparent
        Label481.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label481.Location = New System.Drawing.Point(625, 76)
        Label481.Name = "Label481"
        Label481.Size = New System.Drawing.Size(152, 27)
        Label481.TabIndex = 18
        Label481.Text = "810 - TFR maturato dall’ 1/1/2001 e rimasto in azienda"
        Label481.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label482
        '
        Label482.BackColor = System.Drawing.Color.Transparent
        Label482.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label482.Location = New System.Drawing.Point(470, 76)
        Label482.Name = "Label482"
        Label482.Size = New System.Drawing.Size(152, 27)
        Label482.TabIndex = 16
        Label482.Text = "809 - TFR mat. fino al 31/12/2000 e rimasto in az."
        Label482.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label483
        '
        Label483.BackColor = System.Drawing.Color.Transparent
        Label483.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label483.Location = New System.Drawing.Point(315, 76)
        Label483.Name = "Label483"
        Label483.Size = New System.Drawing.Size(152, 27)
        Label483.TabIndex = 14
        Label483.Text = "808 - Quota spett. per ind. erog. ai sensi art. 2122 c.c."
        Label483.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label484
        '
        Label484.BackColor = System.Drawing.Color.Transparent
        Label484.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label484.Location = New System.Drawing.Point(160, 76)
        Label484.Name = "Label484"
        Label484.Size = New System.Drawing.Size(152, 27)
        Label484.TabIndex = 12
        Label484.Text = "807 - Ritenute di anni precedenti sospese"
        Label484.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label485
        '
        Label485.BackColor = System.Drawing.Color.Transparent
        Label485.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label485.Location = New System.Drawing.Point(5, 76)
        Label485.Name = "Label485"
        Label485.Size = New System.Drawing.Size(152, 27)
        Label485.TabIndex = 10
        Label485.Text = "806 - Ritenute operate in anni precedenti"
        Label485.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label486
        '
        Label486.BackColor = System.Drawing.Color.Transparent
        Label486.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label486.Location = New System.Drawing.Point(625, 23)
        Label486.Name = "Label486"
        Label486.Size = New System.Drawing.Size(152, 27)
        Label486.TabIndex = 8
        Label486.Text = "805 - Ritenute sospese"
        Label486.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label487
        '
        Label487.BackColor = System.Drawing.Color.Transparent
        Label487.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label487.Location = New System.Drawing.Point(470, 23)
        Label487.Name = "Label487"
        Label487.Size = New System.Drawing.Size(152, 27)
        Label487.TabIndex = 6
        Label487.Text = "804 - Ritenuta netta operata nell’anno"
        Label487.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label488
        '
        Label488.BackColor = System.Drawing.Color.Transparent
        Label488.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label488.Location = New System.Drawing.Point(315, 23)
        Label488.Name = "Label488"
        Label488.Size = New System.Drawing.Size(152, 27)
        Label488.TabIndex = 4
        Label488.Text = "803 - Detrazione"
        Label488.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label489
        '
        Label489.BackColor = System.Drawing.Color.Transparent
        Label489.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label489.Location = New System.Drawing.Point(160, 23)
        Label489.Name = "Label489"
        Label489.Size = New System.Drawing.Size(152, 27)
        Label489.TabIndex = 2
        Label489.Text = "802 - Acconti ed anticipazioni erogati in anni precedenti"
        Label489.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label490
        '
        Label490.BackColor = System.Drawing.Color.Transparent
        Label490.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label490.Location = New System.Drawing.Point(5, 23)
        Label490.Name = "Label490"
        Label490.Size = New System.Drawing.Size(152, 27)
        Label490.TabIndex = 0
        Label490.Text = "801 - Ind., acc., ant. e somme erogate nell’anno"
        Label490.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiTabPageG17
        '
        UiTabPageG17.Controls.Add(GroupControl43)
        UiTabPageG17.Controls.Add(GroupControl30)
        UiTabPageG17.Name = "UiTabPageG17"
        UiTabPageG17.Size = New System.Drawing.Size(1244, 544)
        UiTabPageG17.Text = "T.F.R.  pag.17"
        '
        'GroupControl43
        '
        GroupControl43.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        GroupControl43.Controls.Add(txtDF001873)
        GroupControl43.Controls.Add(txtDF001872)
        GroupControl43.Controls.Add(txtDF001871)
        GroupControl43.Controls.Add(txtDF001870)
        GroupControl43.Controls.Add(txtDF001869)
        GroupControl43.Controls.Add(txtDF001868)
        GroupControl43.Controls.Add(txtDF001867)
        GroupControl43.Controls.Add(txtDF001866)
        GroupControl43.Controls.Add(txtDF001865)
        GroupControl43.Controls.Add(txtDF001864)
        GroupControl43.Controls.Add(txtDF001863)
        GroupControl43.Controls.Add(txtDF001862)
        GroupControl43.Controls.Add(txtDF001861)
        GroupControl43.Controls.Add(txtDF001860)
        GroupControl43.Controls.Add(txtDF001B59)
        GroupControl43.Controls.Add(txtDF001A59)
        GroupControl43.Controls.Add(txtDF001B58)
        GroupControl43.Controls.Add(txtDF001A58)
        GroupControl43.Controls.Add(txtDF001B57)
        GroupControl43.Controls.Add(txtDF001A57)
        GroupControl43.Controls.Add(txtDF001856)
        GroupControl43.Controls.Add(chkDF001855)
        GroupControl43.Controls.Add(chkDF001854)
        GroupControl43.Controls.Add(Label561)
        GroupControl43.Controls.Add(Label563)
        GroupControl43.Controls.Add(Label564)
        GroupControl43.Controls.Add(Label565)
        GroupControl43.Controls.Add(Label566)
        GroupControl43.Controls.Add(Label567)
        GroupControl43.Controls.Add(Label568)
        GroupControl43.Controls.Add(Label569)
        GroupControl43.Controls.Add(Label570)
        GroupControl43.Controls.Add(Label571)
        GroupControl43.Controls.Add(Label572)
        GroupControl43.Controls.Add(Label573)
        GroupControl43.Controls.Add(Label574)
        GroupControl43.Controls.Add(Label575)
        GroupControl43.Controls.Add(Label576)
        GroupControl43.Controls.Add(Label577)
        GroupControl43.Controls.Add(Label578)
        GroupControl43.Controls.Add(Label579)
        GroupControl43.Controls.Add(Label580)
        GroupControl43.Controls.Add(Label581)
        GroupControl43.Controls.Add(Label582)
        GroupControl43.Controls.Add(Label583)
        GroupControl43.Controls.Add(Label584)
        GroupControl43.Controls.Add(Label585)
        GroupControl43.Controls.Add(Label586)
        GroupControl43.Location = New System.Drawing.Point(4, 241)
        GroupControl43.Name = "GroupControl43"
        GroupControl43.Size = New System.Drawing.Size(1237, 270)
        GroupControl43.TabIndex = 2
        GroupControl43.Text = "TFR ED ALTRE INDENNITÀ MATURATE DAL 1/1/2001"
        '
        'txtDF001873
        '
        txtDF001873.Location = New System.Drawing.Point(460, 242)
        txtDF001873.Name = "txtDF001873"
        txtDF001873.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDF001873.Properties.MaxLength = 16
        txtDF001873.Size = New System.Drawing.Size(160, 20)
        txtDF001873.TabIndex = 0
        '
        'txtDF001872
        '
        txtDF001872.Location = New System.Drawing.Point(319, 242)
        txtDF001872.Name = "txtDF001872"
        txtDF001872.Properties.Appearance.Options.UseTextOptions = True
        txtDF001872.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        txtDF001872.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDF001872.Properties.MaxLength = 4
        txtDF001872.Size = New System.Drawing.Size(40, 20)
        txtDF001872.TabIndex = 46
        '
        'txtDF001871
        '
        txtDF001871.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtDF001871.Location = New System.Drawing.Point(202, 242)
        txtDF001871.Name = "txtDF001871"
        txtDF001871.Properties.Appearance.Options.UseTextOptions = True
        txtDF001871.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDF001871.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDF001871.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDF001871.Properties.MaskSettings.Set("mask", "n")
        txtDF001871.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDF001871.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDF001871.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDF001871.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        txtDF001871.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDF001871.Properties.MaxLength = 11
        txtDF001871.Properties.NullText = "0"
        txtDF001871.Properties.NullValuePrompt = "0"
        txtDF001871.Properties.UseMaskAsDisplayFormat = True
        txtDF001871.Size = New System.Drawing.Size(100, 20)
        txtDF001871.TabIndex = 44
        '
        'txtDF001870
        '
        txtDF001870.Location = New System.Drawing.Point(165, 242)
        txtDF001870.Name = "txtDF001870"
        txtDF001870.Properties.Appearance.Options.UseTextOptions = True
        txtDF001870.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        txtDF001870.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDF001870.Properties.MaxLength = 1
        txtDF001870.Size = New System.Drawing.Size(30, 20)
        txtDF001870.TabIndex = 42
        '
        'txtDF001869
        '
        txtDF001869.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtDF001869.Location = New System.Drawing.Point(37, 242)
        txtDF001869.Name = "txtDF001869"
        txtDF001869.Properties.Appearance.Options.UseTextOptions = True
        txtDF001869.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDF001869.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDF001869.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDF001869.Properties.MaskSettings.Set("mask", "n")
        txtDF001869.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDF001869.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDF001869.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDF001869.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        txtDF001869.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDF001869.Properties.MaxLength = 11
        txtDF001869.Properties.NullText = "0"
        txtDF001869.Properties.NullValuePrompt = "0"
        txtDF001869.Properties.UseMaskAsDisplayFormat = True
        txtDF001869.Size = New System.Drawing.Size(100, 20)
        txtDF001869.TabIndex = 40
        '
        'txtDF001868
        '
        txtDF001868.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtDF001868.Location = New System.Drawing.Point(522, 173)
        txtDF001868.Name = "txtDF001868"
        txtDF001868.Properties.Appearance.Options.UseTextOptions = True
        txtDF001868.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDF001868.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDF001868.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDF001868.Properties.MaskSettings.Set("mask", "n")
        txtDF001868.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDF001868.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDF001868.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDF001868.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        txtDF001868.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDF001868.Properties.MaxLength = 11
        txtDF001868.Properties.NullText = "0"
        txtDF001868.Properties.NullValuePrompt = "0"
        txtDF001868.Properties.UseMaskAsDisplayFormat = True
        txtDF001868.Size = New System.Drawing.Size(100, 20)
        txtDF001868.TabIndex = 37
        '
        'txtDF001867
        '
        txtDF001867.Location = New System.Drawing.Point(448, 175)
        txtDF001867.Name = "txtDF001867"
        txtDF001867.Properties.Appearance.Options.UseTextOptions = True
        txtDF001867.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        txtDF001867.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDF001867.Properties.MaxLength = 4
        txtDF001867.Size = New System.Drawing.Size(40, 20)
        txtDF001867.TabIndex = 35
        '
        'txtDF001866
        '
        txtDF001866.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtDF001866.Location = New System.Drawing.Point(310, 175)
        txtDF001866.Name = "txtDF001866"
        txtDF001866.Properties.Appearance.Options.UseTextOptions = True
        txtDF001866.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDF001866.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDF001866.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDF001866.Properties.MaskSettings.Set("mask", "n")
        txtDF001866.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDF001866.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDF001866.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDF001866.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        txtDF001866.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDF001866.Properties.MaxLength = 11
        txtDF001866.Properties.NullText = "0"
        txtDF001866.Properties.NullValuePrompt = "0"
        txtDF001866.Properties.UseMaskAsDisplayFormat = True
        txtDF001866.Size = New System.Drawing.Size(100, 20)
        txtDF001866.TabIndex = 33
        '
        'txtDF001865
        '
        txtDF001865.EditValue = "0"
        txtDF001865.Location = New System.Drawing.Point(110, 175)
        txtDF001865.Name = "txtDF001865"
        txtDF001865.Properties.Appearance.Options.UseTextOptions = True
        txtDF001865.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        txtDF001865.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDF001865.Properties.MaxLength = 99
        txtDF001865.Properties.NullText = "0"
        txtDF001865.Properties.NullValuePrompt = "0"
        txtDF001865.Properties.UseMaskAsDisplayFormat = True
        txtDF001865.Size = New System.Drawing.Size(38, 20)
        txtDF001865.TabIndex = 31
        '
        'txtDF001864
        '
        txtDF001864.EditValue = "0"
        txtDF001864.Location = New System.Drawing.Point(56, 175)
        txtDF001864.Name = "txtDF001864"
        txtDF001864.Properties.Appearance.Options.UseTextOptions = True
        txtDF001864.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        txtDF001864.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDF001864.Properties.MaxLength = 99
        txtDF001864.Properties.NullText = "0"
        txtDF001864.Properties.NullValuePrompt = "0"
        txtDF001864.Properties.UseMaskAsDisplayFormat = True
        txtDF001864.Size = New System.Drawing.Size(38, 20)
        txtDF001864.TabIndex = 30
        '
        'txtDF001863
        '
        txtDF001863.Location = New System.Drawing.Point(14, 175)
        txtDF001863.Name = "txtDF001863"
        txtDF001863.Properties.Appearance.Options.UseTextOptions = True
        txtDF001863.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        txtDF001863.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDF001863.Properties.MaxLength = 1
        txtDF001863.Size = New System.Drawing.Size(30, 20)
        txtDF001863.TabIndex = 28
        '
        'txtDF001862
        '
        txtDF001862.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtDF001862.Location = New System.Drawing.Point(522, 124)
        txtDF001862.Name = "txtDF001862"
        txtDF001862.Properties.Appearance.Options.UseTextOptions = True
        txtDF001862.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDF001862.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDF001862.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDF001862.Properties.MaskSettings.Set("mask", "n")
        txtDF001862.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDF001862.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDF001862.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDF001862.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        txtDF001862.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDF001862.Properties.MaxLength = 11
        txtDF001862.Properties.NullText = "0"
        txtDF001862.Properties.NullValuePrompt = "0"
        txtDF001862.Properties.UseMaskAsDisplayFormat = True
        txtDF001862.Size = New System.Drawing.Size(100, 20)
        txtDF001862.TabIndex = 26
        '
        'txtDF001861
        '
        txtDF001861.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtDF001861.Location = New System.Drawing.Point(386, 124)
        txtDF001861.Name = "txtDF001861"
        txtDF001861.Properties.Appearance.Options.UseTextOptions = True
        txtDF001861.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDF001861.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDF001861.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDF001861.Properties.MaskSettings.Set("mask", "n")
        txtDF001861.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDF001861.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDF001861.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDF001861.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        txtDF001861.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDF001861.Properties.MaxLength = 11
        txtDF001861.Properties.NullText = "0"
        txtDF001861.Properties.NullValuePrompt = "0"
        txtDF001861.Properties.UseMaskAsDisplayFormat = True
        txtDF001861.Size = New System.Drawing.Size(100, 20)
        txtDF001861.TabIndex = 23
        '
        'txtDF001860
        '
        txtDF001860.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtDF001860.Location = New System.Drawing.Point(310, 124)
        txtDF001860.Name = "txtDF001860"
        txtDF001860.Properties.Appearance.Options.UseTextOptions = True
        txtDF001860.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDF001860.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDF001860.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDF001860.Properties.MaskSettings.Set("mask", "f3")
        txtDF001860.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDF001860.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDF001860.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDF001860.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        txtDF001860.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDF001860.Properties.MaxLength = 11
        txtDF001860.Properties.NullText = "0"
        txtDF001860.Properties.NullValuePrompt = "0"
        txtDF001860.Properties.UseMaskAsDisplayFormat = True
        txtDF001860.Size = New System.Drawing.Size(56, 20)
        txtDF001860.TabIndex = 21
        '
        'txtDF001B59
        '
        txtDF001B59.EditValue = "0"
        txtDF001B59.Location = New System.Drawing.Point(263, 124)
        txtDF001B59.Name = "txtDF001B59"
        txtDF001B59.Properties.Appearance.Options.UseTextOptions = True
        txtDF001B59.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        txtDF001B59.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDF001B59.Properties.MaxLength = 99
        txtDF001B59.Properties.NullText = "0"
        txtDF001B59.Properties.NullValuePrompt = "0"
        txtDF001B59.Properties.UseMaskAsDisplayFormat = True
        txtDF001B59.Size = New System.Drawing.Size(38, 20)
        txtDF001B59.TabIndex = 19
        '
        'txtDF001A59
        '
        txtDF001A59.EditValue = "0"
        txtDF001A59.Location = New System.Drawing.Point(219, 124)
        txtDF001A59.Name = "txtDF001A59"
        txtDF001A59.Properties.Appearance.Options.UseTextOptions = True
        txtDF001A59.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        txtDF001A59.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDF001A59.Properties.MaxLength = 99
        txtDF001A59.Properties.NullText = "0"
        txtDF001A59.Properties.NullValuePrompt = "0"
        txtDF001A59.Properties.UseMaskAsDisplayFormat = True
        txtDF001A59.Size = New System.Drawing.Size(38, 20)
        txtDF001A59.TabIndex = 17
        '
        'txtDF001B58
        '
        txtDF001B58.EditValue = "0"
        txtDF001B58.Location = New System.Drawing.Point(150, 124)
        txtDF001B58.Name = "txtDF001B58"
        txtDF001B58.Properties.Appearance.Options.UseTextOptions = True
        txtDF001B58.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        txtDF001B58.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDF001B58.Properties.MaxLength = 99
        txtDF001B58.Properties.NullText = "0"
        txtDF001B58.Properties.NullValuePrompt = "0"
        txtDF001B58.Properties.UseMaskAsDisplayFormat = True
        txtDF001B58.Size = New System.Drawing.Size(38, 20)
        txtDF001B58.TabIndex = 14
        '
        'txtDF001A58
        '
        txtDF001A58.EditValue = "0"
        txtDF001A58.Location = New System.Drawing.Point(106, 124)
        txtDF001A58.Name = "txtDF001A58"
        txtDF001A58.Properties.Appearance.Options.UseTextOptions = True
        txtDF001A58.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        txtDF001A58.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDF001A58.Properties.MaxLength = 99
        txtDF001A58.Properties.NullText = "0"
        txtDF001A58.Properties.NullValuePrompt = "0"
        txtDF001A58.Properties.UseMaskAsDisplayFormat = True
        txtDF001A58.Size = New System.Drawing.Size(38, 20)
        txtDF001A58.TabIndex = 11
        '
        'txtDF001B57
        '
        txtDF001B57.EditValue = "0"
        txtDF001B57.Location = New System.Drawing.Point(56, 124)
        txtDF001B57.Name = "txtDF001B57"
        txtDF001B57.Properties.Appearance.Options.UseTextOptions = True
        txtDF001B57.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        txtDF001B57.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDF001B57.Properties.MaxLength = 99
        txtDF001B57.Properties.NullText = "0"
        txtDF001B57.Properties.NullValuePrompt = "0"
        txtDF001B57.Properties.UseMaskAsDisplayFormat = True
        txtDF001B57.Size = New System.Drawing.Size(38, 20)
        txtDF001B57.TabIndex = 8
        '
        'txtDF001A57
        '
        txtDF001A57.EditValue = "0"
        txtDF001A57.Location = New System.Drawing.Point(12, 124)
        txtDF001A57.Name = "txtDF001A57"
        txtDF001A57.Properties.Appearance.Options.UseTextOptions = True
        txtDF001A57.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        txtDF001A57.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDF001A57.Properties.MaxLength = 99
        txtDF001A57.Properties.NullText = "0"
        txtDF001A57.Properties.NullValuePrompt = "0"
        txtDF001A57.Properties.UseMaskAsDisplayFormat = True
        txtDF001A57.Size = New System.Drawing.Size(38, 20)
        txtDF001A57.TabIndex = 6
        '
        'txtDF001856
        '
        txtDF001856.Location = New System.Drawing.Point(391, 53)
        txtDF001856.Name = "txtDF001856"
        txtDF001856.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDF001856.Properties.MaxLength = 16
        txtDF001856.Size = New System.Drawing.Size(160, 20)
        txtDF001856.TabIndex = 3
        '
        'chkDF001855
        '
        chkDF001855.Location = New System.Drawing.Point(152, 53)
        chkDF001855.Name = "chkDF001855"
        chkDF001855.Properties.Caption = "855 - Fondo di tesoreria"
        chkDF001855.Size = New System.Drawing.Size(174, 20)
        chkDF001855.TabIndex = 1
        '
        'chkDF001854
        '
        chkDF001854.Location = New System.Drawing.Point(14, 53)
        chkDF001854.Name = "chkDF001854"
        chkDF001854.Properties.Caption = "854 - Datore di lavoro"
        chkDF001854.Size = New System.Drawing.Size(132, 20)
        chkDF001854.TabIndex = 0
        '
        'Label561
        '
        Label561.Location = New System.Drawing.Point(417, 210)
        Label561.Name = "Label561"
        Label561.Size = New System.Drawing.Size(253, 27)
        Label561.TabIndex = 47
        Label561.Text = "873 - Codice fiscale del sostituto (vedere istruzioni)"
        Label561.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label563
        '
        Label563.BackColor = System.Drawing.Color.Transparent
        Label563.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label563.Location = New System.Drawing.Point(512, 143)
        Label563.Name = "Label563"
        Label563.Size = New System.Drawing.Size(127, 27)
        Label563.TabIndex = 36
        Label563.Text = "868 - TFR destinato al fondo"
        Label563.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label564
        '
        Label564.BackColor = System.Drawing.Color.Transparent
        Label564.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label564.Location = New System.Drawing.Point(494, 107)
        Label564.Name = "Label564"
        Label564.Size = New System.Drawing.Size(145, 12)
        Label564.TabIndex = 25
        Label564.Text = "862 - TFR erogato nel 2025"
        Label564.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label565
        '
        Label565.Location = New System.Drawing.Point(365, 23)
        Label565.Name = "Label565"
        Label565.Size = New System.Drawing.Size(253, 27)
        Label565.TabIndex = 2
        Label565.Text = "856 - Codice fiscale del datore di lavoro che ha erogato il TFR maturato al 31/12/" & _
    "2006"
        Label565.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label566
        '
        Label566.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label566.Location = New System.Drawing.Point(11, 196)
        Label566.Name = "Label566"
        Label566.Size = New System.Drawing.Size(368, 17)
        Label566.TabIndex = 38
        Label566.Text = "                                        Altre indennità                                             "
        Label566.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label567
        '
        Label567.BackColor = System.Drawing.Color.Transparent
        Label567.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label567.Location = New System.Drawing.Point(205, 210)
        Label567.Name = "Label567"
        Label567.Size = New System.Drawing.Size(101, 27)
        Label567.TabIndex = 43
        Label567.Text = "871 - Erogato in anni precedenti"
        Label567.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label568
        '
        Label568.BackColor = System.Drawing.Color.Transparent
        Label568.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label568.Location = New System.Drawing.Point(303, 210)
        Label568.Name = "Label568"
        Label568.Size = New System.Drawing.Size(73, 29)
        Label568.TabIndex = 45
        Label568.Text = "872 - Anno di ultima erog."
        Label568.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label569
        '
        Label569.BackColor = System.Drawing.Color.Transparent
        Label569.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label569.Location = New System.Drawing.Point(163, 210)
        Label569.Name = "Label569"
        Label569.Size = New System.Drawing.Size(37, 27)
        Label569.TabIndex = 41
        Label569.Text = "870 - Titolo"
        Label569.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label570
        '
        Label570.BackColor = System.Drawing.Color.Transparent
        Label570.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label570.Location = New System.Drawing.Point(5, 210)
        Label570.Name = "Label570"
        Label570.Size = New System.Drawing.Size(152, 27)
        Label570.TabIndex = 39
        Label570.Text = "869 - Ammontare erogato nel 2025"
        Label570.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label571
        '
        Label571.BackColor = System.Drawing.Color.Transparent
        Label571.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label571.Location = New System.Drawing.Point(299, 143)
        Label571.Name = "Label571"
        Label571.Size = New System.Drawing.Size(127, 27)
        Label571.TabIndex = 32
        Label571.Text = "866 - TFR erogato in anni precedenti"
        Label571.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label572
        '
        Label572.BackColor = System.Drawing.Color.Transparent
        Label572.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label572.Location = New System.Drawing.Point(428, 143)
        Label572.Name = "Label572"
        Label572.Size = New System.Drawing.Size(81, 29)
        Label572.TabIndex = 34
        Label572.Text = "867 - Anno di ultima erog."
        Label572.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label573
        '
        Label573.BackColor = System.Drawing.Color.Transparent
        Label573.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label573.Location = New System.Drawing.Point(58, 143)
        Label573.Name = "Label573"
        Label573.Size = New System.Drawing.Size(88, 27)
        Label573.TabIndex = 29
        Label573.Text = "864 - Rate - 865"
        Label573.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label574
        '
        Label574.BackColor = System.Drawing.Color.Transparent
        Label574.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label574.Location = New System.Drawing.Point(9, 143)
        Label574.Name = "Label574"
        Label574.Size = New System.Drawing.Size(37, 27)
        Label574.TabIndex = 27
        Label574.Text = "863 - Titolo"
        Label574.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label575
        '
        Label575.BackColor = System.Drawing.Color.Transparent
    End Sub

End Class
