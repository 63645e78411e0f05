Partial Class frmCU
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart29()
        Label877.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label877.Location = New System.Drawing.Point(7, 23)
        Label877.Name = "Label877"
        Label877.Size = New System.Drawing.Size(175, 27)
        Label877.TabIndex = 0
        Label877.Text = "65 - Compensi totali magistrati onorari confermati non esclusivisti"
        Label877.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label878
        '
        Label878.BackColor = System.Drawing.Color.Transparent
        Label878.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label878.Location = New System.Drawing.Point(8, 89)
        Label878.Name = "Label878"
        Label878.Size = New System.Drawing.Size(51, 16)
        Label878.TabIndex = 13
        Label878.Text = "71 - Tutti"
        Label878.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label879
        '
        Label879.BackColor = System.Drawing.Color.Transparent
        Label879.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label879.Location = New System.Drawing.Point(245, 89)
        Label879.Name = "Label879"
        Label879.Size = New System.Drawing.Size(152, 16)
        Label879.TabIndex = 15
        Label879.Text = "72 - Tutti con l’esclusione di"
        Label879.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label880
        '
        Label880.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label880.Location = New System.Drawing.Point(8, 76)
        Label880.Name = "Label880"
        Label880.Size = New System.Drawing.Size(545, 13)
        Label880.TabIndex = 12
        Label880.Text = "                                        MESI PER I QUALI È STATA PRESENTATA LA DENUNCIA Uniemens               " &
    "                         "
        Label880.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'GroupControl69
        '
        GroupControl69.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        GroupControl69.Controls.Add(txtDC001055)
        GroupControl69.Controls.Add(Label957)
        GroupControl69.Controls.Add(txtDC001054)
        GroupControl69.Controls.Add(Label956)
        GroupControl69.Controls.Add(cmbDC001064)
        GroupControl69.Controls.Add(Label859)
        GroupControl69.Controls.Add(txtDC001060)
        GroupControl69.Controls.Add(Label869)
        GroupControl69.Controls.Add(txtDC001059)
        GroupControl69.Controls.Add(Label868)
        GroupControl69.Controls.Add(cmbDC001063)
        GroupControl69.Controls.Add(chkDC001062_12)
        GroupControl69.Controls.Add(chkDC001062_11)
        GroupControl69.Controls.Add(chkDC001062_10)
        GroupControl69.Controls.Add(chkDC001062_9)
        GroupControl69.Controls.Add(chkDC001062_8)
        GroupControl69.Controls.Add(chkDC001062_7)
        GroupControl69.Controls.Add(chkDC001062_6)
        GroupControl69.Controls.Add(chkDC001062_5)
        GroupControl69.Controls.Add(chkDC001062_4)
        GroupControl69.Controls.Add(chkDC001062_3)
        GroupControl69.Controls.Add(chkDC001062_2)
        GroupControl69.Controls.Add(chkDC001062_1)
        GroupControl69.Controls.Add(chkDC001061)
        GroupControl69.Controls.Add(txtDC001058)
        GroupControl69.Controls.Add(txtDC001057)
        GroupControl69.Controls.Add(txtDC001056)
        GroupControl69.Controls.Add(txtDC001053)
        GroupControl69.Controls.Add(Label860)
        GroupControl69.Controls.Add(Label861)
        GroupControl69.Controls.Add(Label862)
        GroupControl69.Controls.Add(Label863)
        GroupControl69.Controls.Add(Label864)
        GroupControl69.Controls.Add(Label865)
        GroupControl69.Controls.Add(Label866)
        GroupControl69.Controls.Add(Label867)
        GroupControl69.Location = New System.Drawing.Point(3, 146)
        GroupControl69.Name = "GroupControl69"
        GroupControl69.Size = New System.Drawing.Size(1238, 137)
        GroupControl69.TabIndex = 1
        GroupControl69.Text = "SEZIONE 3-BIS INPS GESTIONE SEPARATA PARASUBORDINATI SPORTIVI  DILETTANTISTICI E " &
    "FIGURE ASSIMILATE"
        '
        'txtDC001055
        '
        txtDC001055.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtDC001055.Location = New System.Drawing.Point(294, 53)
        txtDC001055.Name = "txtDC001055"
        txtDC001055.Properties.Appearance.Options.UseTextOptions = True
        txtDC001055.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDC001055.Properties.CharacterCasing = CharacterCasing.Upper
        txtDC001055.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDC001055.Properties.MaskSettings.Set("mask", "n")
        txtDC001055.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDC001055.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDC001055.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDC001055.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        txtDC001055.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDC001055.Properties.MaxLength = 11
        txtDC001055.Properties.NullText = "0"
        txtDC001055.Properties.NullValuePrompt = "0"
        txtDC001055.Properties.UseMaskAsDisplayFormat = True
        txtDC001055.Size = New System.Drawing.Size(100, 20)
        txtDC001055.TabIndex = 35
        '
        'Label957
        '
        Label957.BackColor = System.Drawing.Color.Transparent
        Label957.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label957.Location = New System.Drawing.Point(294, 23)
        Label957.Name = "Label957"
        Label957.Size = New System.Drawing.Size(100, 27)
        Label957.TabIndex = 34
        Label957.Text = "55 - Rimborsi spese forfettarie"
        Label957.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDC001054
        '
        txtDC001054.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtDC001054.Location = New System.Drawing.Point(188, 53)
        txtDC001054.Name = "txtDC001054"
        txtDC001054.Properties.Appearance.Options.UseTextOptions = True
        txtDC001054.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDC001054.Properties.CharacterCasing = CharacterCasing.Upper
        txtDC001054.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDC001054.Properties.MaskSettings.Set("mask", "n")
        txtDC001054.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDC001054.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDC001054.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDC001054.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        txtDC001054.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDC001054.Properties.MaxLength = 11
        txtDC001054.Properties.NullText = "0"
        txtDC001054.Properties.NullValuePrompt = "0"
        txtDC001054.Properties.UseMaskAsDisplayFormat = True
        txtDC001054.Size = New System.Drawing.Size(100, 20)
        txtDC001054.TabIndex = 33
        '
        'Label956
        '
        Label956.BackColor = System.Drawing.Color.Transparent
        Label956.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label956.Location = New System.Drawing.Point(188, 23)
        Label956.Name = "Label956"
        Label956.Size = New System.Drawing.Size(100, 27)
        Label956.TabIndex = 32
        Label956.Text = "54 - Franchigia previdenziale"
        Label956.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'cmbDC001064
        '
        cmbDC001064.Location = New System.Drawing.Point(670, 108)
        cmbDC001064.Name = "cmbDC001064"
        cmbDC001064.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        cmbDC001064.Size = New System.Drawing.Size(61, 20)
        cmbDC001064.TabIndex = 31
        '
        'Label859
        '
        Label859.BackColor = System.Drawing.Color.Transparent
        Label859.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label859.Location = New System.Drawing.Point(669, 78)
        Label859.Name = "Label859"
        Label859.Size = New System.Drawing.Size(62, 27)
        Label859.TabIndex = 30
        Label859.Text = "64 - Tipo rapporto"
        Label859.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDC001060
        '
        txtDC001060.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtDC001060.Location = New System.Drawing.Point(843, 53)
        txtDC001060.Name = "txtDC001060"
        txtDC001060.Properties.Appearance.Options.UseTextOptions = True
        txtDC001060.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDC001060.Properties.CharacterCasing = CharacterCasing.Upper
        txtDC001060.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDC001060.Properties.MaskSettings.Set("mask", "n")
        txtDC001060.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDC001060.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDC001060.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDC001060.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        txtDC001060.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDC001060.Properties.MaxLength = 11
        txtDC001060.Properties.NullText = "0"
        txtDC001060.Properties.NullValuePrompt = "0"
        txtDC001060.Properties.UseMaskAsDisplayFormat = True
        txtDC001060.Size = New System.Drawing.Size(100, 20)
        txtDC001060.TabIndex = 11
        '
        'Label869
        '
        Label869.BackColor = System.Drawing.Color.Transparent
        Label869.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label869.Location = New System.Drawing.Point(840, 23)
        Label869.Name = "Label869"
        Label869.Size = New System.Drawing.Size(103, 27)
        Label869.TabIndex = 10
        Label869.Text = "60 - Contributi versati"
        Label869.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDC001059
        '
        txtDC001059.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtDC001059.Location = New System.Drawing.Point(721, 53)
        txtDC001059.Name = "txtDC001059"
        txtDC001059.Properties.Appearance.Options.UseTextOptions = True
        txtDC001059.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDC001059.Properties.CharacterCasing = CharacterCasing.Upper
        txtDC001059.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDC001059.Properties.MaskSettings.Set("mask", "n")
        txtDC001059.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDC001059.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDC001059.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDC001059.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        txtDC001059.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDC001059.Properties.MaxLength = 11
        txtDC001059.Properties.NullText = "0"
        txtDC001059.Properties.NullValuePrompt = "0"
        txtDC001059.Properties.UseMaskAsDisplayFormat = True
        txtDC001059.Size = New System.Drawing.Size(100, 20)
        txtDC001059.TabIndex = 9
        '
        'Label868
        '
        Label868.BackColor = System.Drawing.Color.Transparent
        Label868.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label868.Location = New System.Drawing.Point(718, 23)
        Label868.Name = "Label868"
        Label868.Size = New System.Drawing.Size(116, 27)
        Label868.TabIndex = 8
        Label868.Text = "59 - Contributi a carico del parasubordinato"
        Label868.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'cmbDC001063
        '
        cmbDC001063.Location = New System.Drawing.Point(584, 108)
        cmbDC001063.Name = "cmbDC001063"
        cmbDC001063.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        cmbDC001063.Size = New System.Drawing.Size(61, 20)
        cmbDC001063.TabIndex = 29
        '
        'chkDC001062_12
        '
        chkDC001062_12.Location = New System.Drawing.Point(512, 108)
        chkDC001062_12.Name = "chkDC001062_12"
        chkDC001062_12.Properties.Caption = "D"
        chkDC001062_12.Size = New System.Drawing.Size(34, 20)
        chkDC001062_12.TabIndex = 27
        '
        'chkDC001062_11
        '
        chkDC001062_11.Location = New System.Drawing.Point(472, 108)
        chkDC001062_11.Name = "chkDC001062_11"
        chkDC001062_11.Properties.Caption = "N"
        chkDC001062_11.Size = New System.Drawing.Size(34, 20)
        chkDC001062_11.TabIndex = 26
        '
        'chkDC001062_10
        '
        chkDC001062_10.Location = New System.Drawing.Point(432, 108)
        chkDC001062_10.Name = "chkDC001062_10"
        chkDC001062_10.Properties.Caption = "O"
        chkDC001062_10.Size = New System.Drawing.Size(34, 20)
        chkDC001062_10.TabIndex = 25
        '
        'chkDC001062_9
        '
        chkDC001062_9.Location = New System.Drawing.Point(392, 108)
        chkDC001062_9.Name = "chkDC001062_9"
        chkDC001062_9.Properties.Caption = "S"
        chkDC001062_9.Size = New System.Drawing.Size(34, 20)
        chkDC001062_9.TabIndex = 24
        '
        'chkDC001062_8
        '
        chkDC001062_8.Location = New System.Drawing.Point(352, 108)
        chkDC001062_8.Name = "chkDC001062_8"
        chkDC001062_8.Properties.Caption = "A"
        chkDC001062_8.Size = New System.Drawing.Size(34, 20)
        chkDC001062_8.TabIndex = 23
        '
        'chkDC001062_7
        '
        chkDC001062_7.Location = New System.Drawing.Point(312, 108)
        chkDC001062_7.Name = "chkDC001062_7"
        chkDC001062_7.Properties.Caption = "L"
        chkDC001062_7.Size = New System.Drawing.Size(34, 20)
        chkDC001062_7.TabIndex = 22
        '
        'chkDC001062_6
        '
        chkDC001062_6.Location = New System.Drawing.Point(272, 108)
        chkDC001062_6.Name = "chkDC001062_6"
        chkDC001062_6.Properties.Caption = "G"
        chkDC001062_6.Size = New System.Drawing.Size(34, 20)
        chkDC001062_6.TabIndex = 21
        '
        'chkDC001062_5
        '
        chkDC001062_5.Location = New System.Drawing.Point(232, 108)
        chkDC001062_5.Name = "chkDC001062_5"
        chkDC001062_5.Properties.Caption = "M"
        chkDC001062_5.Size = New System.Drawing.Size(34, 20)
        chkDC001062_5.TabIndex = 20
        '
        'chkDC001062_4
        '
        chkDC001062_4.Location = New System.Drawing.Point(192, 108)
        chkDC001062_4.Name = "chkDC001062_4"
        chkDC001062_4.Properties.Caption = "A"
        chkDC001062_4.Size = New System.Drawing.Size(34, 20)
        chkDC001062_4.TabIndex = 19
        '
        'chkDC001062_3
        '
        chkDC001062_3.Location = New System.Drawing.Point(152, 108)
        chkDC001062_3.Name = "chkDC001062_3"
        chkDC001062_3.Properties.Caption = "M"
        chkDC001062_3.Size = New System.Drawing.Size(34, 20)
        chkDC001062_3.TabIndex = 18
        '
        'chkDC001062_2
        '
        chkDC001062_2.Location = New System.Drawing.Point(120, 108)
        chkDC001062_2.Name = "chkDC001062_2"
        chkDC001062_2.Properties.Caption = "F"
        chkDC001062_2.Size = New System.Drawing.Size(34, 20)
        chkDC001062_2.TabIndex = 17
        '
        'chkDC001062_1
        '
        chkDC001062_1.Location = New System.Drawing.Point(80, 108)
        chkDC001062_1.Name = "chkDC001062_1"
        chkDC001062_1.Properties.Caption = "G"
        chkDC001062_1.Size = New System.Drawing.Size(34, 20)
        chkDC001062_1.TabIndex = 16
        '
        'chkDC001061
        '
        chkDC001061.Location = New System.Drawing.Point(18, 108)
        chkDC001061.Name = "chkDC001061"
        chkDC001061.Properties.Caption = ""
        chkDC001061.Size = New System.Drawing.Size(23, 20)
        chkDC001061.TabIndex = 14
        '
        'txtDC001058
        '
        txtDC001058.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtDC001058.Location = New System.Drawing.Point(612, 53)
        txtDC001058.Name = "txtDC001058"
        txtDC001058.Properties.Appearance.Options.UseTextOptions = True
        txtDC001058.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDC001058.Properties.CharacterCasing = CharacterCasing.Upper
        txtDC001058.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDC001058.Properties.MaskSettings.Set("mask", "n")
        txtDC001058.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDC001058.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDC001058.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDC001058.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        txtDC001058.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDC001058.Properties.MaxLength = 11
        txtDC001058.Properties.NullText = "0"
        txtDC001058.Properties.NullValuePrompt = "0"
        txtDC001058.Properties.UseMaskAsDisplayFormat = True
        txtDC001058.Size = New System.Drawing.Size(100, 20)
        txtDC001058.TabIndex = 7
        '
        'txtDC001057
        '
        txtDC001057.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtDC001057.Location = New System.Drawing.Point(506, 53)
        txtDC001057.Name = "txtDC001057"
        txtDC001057.Properties.Appearance.Options.UseTextOptions = True
        txtDC001057.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDC001057.Properties.CharacterCasing = CharacterCasing.Upper
        txtDC001057.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDC001057.Properties.MaskSettings.Set("mask", "n")
        txtDC001057.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDC001057.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDC001057.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDC001057.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        txtDC001057.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDC001057.Properties.MaxLength = 11
        txtDC001057.Properties.NullText = "0"
        txtDC001057.Properties.NullValuePrompt = "0"
        txtDC001057.Properties.UseMaskAsDisplayFormat = True
        txtDC001057.Size = New System.Drawing.Size(100, 20)
        txtDC001057.TabIndex = 5
        '
        'txtDC001056
        '
        txtDC001056.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtDC001056.Location = New System.Drawing.Point(400, 53)
        txtDC001056.Name = "txtDC001056"
        txtDC001056.Properties.Appearance.Options.UseTextOptions = True
        txtDC001056.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDC001056.Properties.CharacterCasing = CharacterCasing.Upper
        txtDC001056.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDC001056.Properties.MaskSettings.Set("mask", "n")
        txtDC001056.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDC001056.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDC001056.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDC001056.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        txtDC001056.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDC001056.Properties.MaxLength = 11
        txtDC001056.Properties.NullText = "0"
        txtDC001056.Properties.NullValuePrompt = "0"
        txtDC001056.Properties.UseMaskAsDisplayFormat = True
        txtDC001056.Size = New System.Drawing.Size(100, 20)
        txtDC001056.TabIndex = 3
        '
        'txtDC001053
        '
        txtDC001053.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtDC001053.Location = New System.Drawing.Point(42, 53)
        txtDC001053.Name = "txtDC001053"
        txtDC001053.Properties.Appearance.Options.UseTextOptions = True
        txtDC001053.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDC001053.Properties.CharacterCasing = CharacterCasing.Upper
        txtDC001053.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDC001053.Properties.MaskSettings.Set("mask", "n")
        txtDC001053.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDC001053.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDC001053.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDC001053.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        txtDC001053.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDC001053.Properties.MaxLength = 11
        txtDC001053.Properties.NullText = "0"
        txtDC001053.Properties.NullValuePrompt = "0"
        txtDC001053.Properties.UseMaskAsDisplayFormat = True
        txtDC001053.Size = New System.Drawing.Size(100, 20)
        txtDC001053.TabIndex = 1
        '
        'Label860
        '
        Label860.BackColor = System.Drawing.Color.Transparent
        Label860.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label860.Location = New System.Drawing.Point(583, 78)
        Label860.Name = "Label860"
        Label860.Size = New System.Drawing.Size(62, 27)
        Label860.TabIndex = 28
        Label860.Text = "63 - Tipo rapporto"
        Label860.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label861
        '
        Label861.BackColor = System.Drawing.Color.Transparent
        Label861.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label861.Location = New System.Drawing.Point(612, 23)
        Label861.Name = "Label861"
        Label861.Size = New System.Drawing.Size(100, 27)
        Label861.TabIndex = 6
        Label861.Text = "58 - Contributi dovuti"
        Label861.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label862
        '
        Label862.BackColor = System.Drawing.Color.Transparent
        Label862.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label862.Location = New System.Drawing.Point(506, 23)
        Label862.Name = "Label862"
        Label862.Size = New System.Drawing.Size(100, 27)
        Label862.TabIndex = 4
        Label862.Text = "57 - Imponibile IVS"
        Label862.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label863
        '
        Label863.BackColor = System.Drawing.Color.Transparent
        Label863.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label863.Location = New System.Drawing.Point(400, 23)
        Label863.Name = "Label863"
        Label863.Size = New System.Drawing.Size(100, 27)
        Label863.TabIndex = 2
        Label863.Text = "56 - Imponibile contributivo"
        Label863.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label864
        '
        Label864.BackColor = System.Drawing.Color.Transparent
        Label864.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label864.Location = New System.Drawing.Point(7, 23)
        Label864.Name = "Label864"
        Label864.Size = New System.Drawing.Size(175, 27)
        Label864.TabIndex = 0
        Label864.Text = "53 - Compensi totali parasubordinati sportivi e assimilati"
        Label864.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label865
        '
        Label865.BackColor = System.Drawing.Color.Transparent
        Label865.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label865.Location = New System.Drawing.Point(8, 89)
        Label865.Name = "Label865"
        Label865.Size = New System.Drawing.Size(51, 16)
        Label865.TabIndex = 13
        Label865.Text = "61 - Tutti"
        Label865.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label866
        '
        Label866.BackColor = System.Drawing.Color.Transparent
        Label866.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label866.Location = New System.Drawing.Point(245, 89)
        Label866.Name = "Label866"
        Label866.Size = New System.Drawing.Size(152, 16)
        Label866.TabIndex = 15
        Label866.Text = "62 - Tutti con l’esclusione di"
        Label866.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label867
        '
        Label867.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label867.Location = New System.Drawing.Point(8, 76)
        Label867.Name = "Label867"
        Label867.Size = New System.Drawing.Size(545, 13)
        Label867.TabIndex = 12
        Label867.Text = "                                        MESI PER I QUALI È STATA PRESENTATA LA DENUNCIA Uniemens               " &
    "                         "
        Label867.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'GroupControl28
        '
        GroupControl28.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        GroupControl28.Controls.Add(txtDC001052)
        GroupControl28.Controls.Add(cmbDC001051)
        GroupControl28.Controls.Add(chkDC001050_12)
        GroupControl28.Controls.Add(chkDC001050_11)
        GroupControl28.Controls.Add(chkDC001050_10)
        GroupControl28.Controls.Add(chkDC001050_9)
        GroupControl28.Controls.Add(chkDC001050_8)
        GroupControl28.Controls.Add(chkDC001050_7)
        GroupControl28.Controls.Add(chkDC001050_6)
        GroupControl28.Controls.Add(chkDC001050_5)
        GroupControl28.Controls.Add(chkDC001050_4)
        GroupControl28.Controls.Add(chkDC001050_3)
        GroupControl28.Controls.Add(chkDC001050_2)
        GroupControl28.Controls.Add(chkDC001050_1)
        GroupControl28.Controls.Add(chkDC001049)
        GroupControl28.Controls.Add(txtDC001048)
        GroupControl28.Controls.Add(txtDC001047)
        GroupControl28.Controls.Add(txtDC001046)
        GroupControl28.Controls.Add(txtDC001045)
        GroupControl28.Controls.Add(Label662)
        GroupControl28.Controls.Add(Label661)
        GroupControl28.Controls.Add(Label239)
        GroupControl28.Controls.Add(Label230)
        GroupControl28.Controls.Add(Label234)
        GroupControl28.Controls.Add(Label238)
        GroupControl28.Controls.Add(Label227)
        GroupControl28.Controls.Add(Label228)
        GroupControl28.Controls.Add(Label229)
        GroupControl28.Location = New System.Drawing.Point(3, 3)
        GroupControl28.Name = "GroupControl28"
        GroupControl28.Size = New System.Drawing.Size(1238, 137)
        GroupControl28.TabIndex = 0
        GroupControl28.Text = "SEZIONE 3 INPS GESTIONE SEPARATA PARASUBORDINATI"
        '
        'txtDC001052
        '
        txtDC001052.Location = New System.Drawing.Point(651, 108)
        txtDC001052.Name = "txtDC001052"
        txtDC001052.Properties.CharacterCasing = CharacterCasing.Upper
        txtDC001052.Properties.MaxLength = 16
        txtDC001052.Size = New System.Drawing.Size(160, 20)
        txtDC001052.TabIndex = 27
        '
        'cmbDC001051
        '
        cmbDC001051.Location = New System.Drawing.Point(584, 108)
        cmbDC001051.Name = "cmbDC001051"
        cmbDC001051.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        cmbDC001051.Size = New System.Drawing.Size(61, 20)
        cmbDC001051.TabIndex = 25
        '
        'chkDC001050_12
        '
        chkDC001050_12.Location = New System.Drawing.Point(512, 108)
        chkDC001050_12.Name = "chkDC001050_12"
        chkDC001050_12.Properties.Caption = "D"
        chkDC001050_12.Size = New System.Drawing.Size(34, 20)
        chkDC001050_12.TabIndex = 23
        '
        'chkDC001050_11
        '
        chkDC001050_11.Location = New System.Drawing.Point(472, 108)
        chkDC001050_11.Name = "chkDC001050_11"
        chkDC001050_11.Properties.Caption = "N"
        chkDC001050_11.Size = New System.Drawing.Size(34, 20)
        chkDC001050_11.TabIndex = 22
        '
        'chkDC001050_10
        '
        chkDC001050_10.Location = New System.Drawing.Point(432, 108)
        chkDC001050_10.Name = "chkDC001050_10"
        chkDC001050_10.Properties.Caption = "O"
        chkDC001050_10.Size = New System.Drawing.Size(34, 20)
        chkDC001050_10.TabIndex = 21
        '
        'chkDC001050_9
        '
        chkDC001050_9.Location = New System.Drawing.Point(392, 108)
        chkDC001050_9.Name = "chkDC001050_9"
        chkDC001050_9.Properties.Caption = "S"
        chkDC001050_9.Size = New System.Drawing.Size(34, 20)
        chkDC001050_9.TabIndex = 20
        '
        'chkDC001050_8
        '
        chkDC001050_8.Location = New System.Drawing.Point(352, 108)
        chkDC001050_8.Name = "chkDC001050_8"
        chkDC001050_8.Properties.Caption = "A"
        chkDC001050_8.Size = New System.Drawing.Size(34, 20)
        chkDC001050_8.TabIndex = 19
        '
        'chkDC001050_7
        '
        chkDC001050_7.Location = New System.Drawing.Point(312, 108)
        chkDC001050_7.Name = "chkDC001050_7"
        chkDC001050_7.Properties.Caption = "L"
        chkDC001050_7.Size = New System.Drawing.Size(34, 20)
        chkDC001050_7.TabIndex = 18
        '
        'chkDC001050_6
        '
        chkDC001050_6.Location = New System.Drawing.Point(272, 108)
        chkDC001050_6.Name = "chkDC001050_6"
        chkDC001050_6.Properties.Caption = "G"
        chkDC001050_6.Size = New System.Drawing.Size(34, 20)
        chkDC001050_6.TabIndex = 17
        '
        'chkDC001050_5
        '
        chkDC001050_5.Location = New System.Drawing.Point(232, 108)
        chkDC001050_5.Name = "chkDC001050_5"
        chkDC001050_5.Properties.Caption = "M"
        chkDC001050_5.Size = New System.Drawing.Size(34, 20)
        chkDC001050_5.TabIndex = 16
        '
        'chkDC001050_4
        '
        chkDC001050_4.Location = New System.Drawing.Point(192, 108)
        chkDC001050_4.Name = "chkDC001050_4"
        chkDC001050_4.Properties.Caption = "A"
        chkDC001050_4.Size = New System.Drawing.Size(34, 20)
        chkDC001050_4.TabIndex = 15
        '
        'chkDC001050_3
        '
        chkDC001050_3.Location = New System.Drawing.Point(152, 108)
        chkDC001050_3.Name = "chkDC001050_3"
        chkDC001050_3.Properties.Caption = "M"
        chkDC001050_3.Size = New System.Drawing.Size(34, 20)
        chkDC001050_3.TabIndex = 14
        '
        'chkDC001050_2
        '
        chkDC001050_2.Location = New System.Drawing.Point(120, 108)
        chkDC001050_2.Name = "chkDC001050_2"
        chkDC001050_2.Properties.Caption = "F"
        chkDC001050_2.Size = New System.Drawing.Size(34, 20)
        chkDC001050_2.TabIndex = 13
        '
        'chkDC001050_1
        '
        chkDC001050_1.Location = New System.Drawing.Point(80, 108)
        chkDC001050_1.Name = "chkDC001050_1"
        chkDC001050_1.Properties.Caption = "G"
        chkDC001050_1.Size = New System.Drawing.Size(34, 20)
        chkDC001050_1.TabIndex = 12
        '
        'chkDC001049
        '
        chkDC001049.Location = New System.Drawing.Point(18, 108)
        chkDC001049.Name = "chkDC001049"
        chkDC001049.Properties.Caption = ""
        chkDC001049.Size = New System.Drawing.Size(23, 20)
        chkDC001049.TabIndex = 10
        '
        'txtDC001048
        '
        txtDC001048.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtDC001048.Location = New System.Drawing.Point(500, 53)
        txtDC001048.Name = "txtDC001048"
        txtDC001048.Properties.Appearance.Options.UseTextOptions = True
        txtDC001048.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDC001048.Properties.CharacterCasing = CharacterCasing.Upper
        txtDC001048.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDC001048.Properties.MaskSettings.Set("mask", "n")
        txtDC001048.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDC001048.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDC001048.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDC001048.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        txtDC001048.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDC001048.Properties.MaxLength = 11
        txtDC001048.Properties.NullText = "0"
        txtDC001048.Properties.NullValuePrompt = "0"
        txtDC001048.Properties.UseMaskAsDisplayFormat = True
        txtDC001048.Size = New System.Drawing.Size(100, 20)
        txtDC001048.TabIndex = 7
        '
        'txtDC001047
        '
        txtDC001047.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtDC001047.Location = New System.Drawing.Point(331, 53)
        txtDC001047.Name = "txtDC001047"
        txtDC001047.Properties.Appearance.Options.UseTextOptions = True
        txtDC001047.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDC001047.Properties.CharacterCasing = CharacterCasing.Upper
        txtDC001047.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDC001047.Properties.MaskSettings.Set("mask", "n")
        txtDC001047.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDC001047.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDC001047.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDC001047.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        txtDC001047.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDC001047.Properties.MaxLength = 11
        txtDC001047.Properties.NullText = "0"
        txtDC001047.Properties.NullValuePrompt = "0"
        txtDC001047.Properties.UseMaskAsDisplayFormat = True
        txtDC001047.Size = New System.Drawing.Size(100, 20)
        txtDC001047.TabIndex = 5
        '
        'txtDC001046
        '
        txtDC001046.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtDC001046.Location = New System.Drawing.Point(188, 53)
        txtDC001046.Name = "txtDC001046"
        txtDC001046.Properties.Appearance.Options.UseTextOptions = True
        txtDC001046.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDC001046.Properties.CharacterCasing = CharacterCasing.Upper
        txtDC001046.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDC001046.Properties.MaskSettings.Set("mask", "n")
        txtDC001046.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDC001046.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDC001046.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDC001046.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        txtDC001046.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDC001046.Properties.MaxLength = 11
        txtDC001046.Properties.NullText = "0"
        txtDC001046.Properties.NullValuePrompt = "0"
        txtDC001046.Properties.UseMaskAsDisplayFormat = True
        txtDC001046.Size = New System.Drawing.Size(100, 20)
        txtDC001046.TabIndex = 3
        '
        'txtDC001045
        '
        txtDC001045.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtDC001045.Location = New System.Drawing.Point(28, 53)
        txtDC001045.Name = "txtDC001045"
        txtDC001045.Properties.Appearance.Options.UseTextOptions = True
        txtDC001045.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDC001045.Properties.CharacterCasing = CharacterCasing.Upper
        txtDC001045.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDC001045.Properties.MaskSettings.Set("mask", "n")
        txtDC001045.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDC001045.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDC001045.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDC001045.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        txtDC001045.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDC001045.Properties.MaxLength = 11
        txtDC001045.Properties.NullText = "0"
        txtDC001045.Properties.NullValuePrompt = "0"
        txtDC001045.Properties.UseMaskAsDisplayFormat = True
        txtDC001045.Size = New System.Drawing.Size(100, 20)
        txtDC001045.TabIndex = 1
        '
        'Label662
        '
        Label662.AutoSize = True
        Label662.Location = New System.Drawing.Point(653, 92)
        Label662.Name = "Label662"
        Label662.Size = New System.Drawing.Size(165, 13)
        Label662.TabIndex = 26
        Label662.Text = "52 - Codice fiscale PPAA/Azienda"
        '
        'Label661
        '
        Label661.BackColor = System.Drawing.Color.Transparent
        Label661.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label661.Location = New System.Drawing.Point(583, 78)
        Label661.Name = "Label661"
    End Sub

End Class
