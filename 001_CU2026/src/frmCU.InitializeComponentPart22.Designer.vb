Partial Class frmCU
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice. Le grandezze e gli orientamenti possono essere 
    'modificati in Progettazione Windows Form.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart22()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCU))
        txtDB001660.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtDB001660.Location = New System.Drawing.Point(63, 99)
        txtDB001660.Name = "txtDB001660"
        txtDB001660.Properties.Appearance.Options.UseTextOptions = True
        txtDB001660.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDB001660.Properties.CharacterCasing = CharacterCasing.Upper
        txtDB001660.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDB001660.Properties.MaskSettings.Set("mask", "n")
        txtDB001660.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDB001660.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDB001660.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDB001660.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        txtDB001660.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDB001660.Properties.MaxLength = 11
        txtDB001660.Properties.NullText = "0"
        txtDB001660.Properties.NullValuePrompt = "0"
        txtDB001660.Properties.UseMaskAsDisplayFormat = True
        txtDB001660.Size = New System.Drawing.Size(100, 20)
        txtDB001660.TabIndex = 9
        '
        'txtDB001659
        '
        txtDB001659.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtDB001659.Location = New System.Drawing.Point(694, 55)
        txtDB001659.Name = "txtDB001659"
        txtDB001659.Properties.Appearance.Options.UseTextOptions = True
        txtDB001659.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDB001659.Properties.CharacterCasing = CharacterCasing.Upper
        txtDB001659.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDB001659.Properties.MaskSettings.Set("mask", "n")
        txtDB001659.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDB001659.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDB001659.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDB001659.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        txtDB001659.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDB001659.Properties.MaxLength = 11
        txtDB001659.Properties.NullText = "0"
        txtDB001659.Properties.NullValuePrompt = "0"
        txtDB001659.Properties.UseMaskAsDisplayFormat = True
        txtDB001659.Size = New System.Drawing.Size(100, 20)
        txtDB001659.TabIndex = 7
        '
        'Label849
        '
        Label849.BackColor = System.Drawing.Color.Transparent
        Label849.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label849.Location = New System.Drawing.Point(250, 78)
        Label849.Name = "Label849"
        Label849.Size = New System.Drawing.Size(136, 15)
        Label849.TabIndex = 10
        Label849.Text = "661 - Imposta sostitutiva"
        Label849.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label850
        '
        Label850.BackColor = System.Drawing.Color.Transparent
        Label850.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label850.Location = New System.Drawing.Point(5, 78)
        Label850.Name = "Label850"
        Label850.Size = New System.Drawing.Size(239, 15)
        Label850.TabIndex = 8
        Label850.Text = "660 - Mance assoggettate ad imposta sostitutiva"
        Label850.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label851
        '
        Label851.BackColor = System.Drawing.Color.Transparent
        Label851.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label851.Location = New System.Drawing.Point(667, 23)
        Label851.Name = "Label851"
        Label851.Size = New System.Drawing.Size(142, 29)
        Label851.TabIndex = 6
        Label851.Text = "659 -Reddito settore turistico"
        Label851.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001657
        '
        txtDB001657.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtDB001657.Location = New System.Drawing.Point(321, 55)
        txtDB001657.Name = "txtDB001657"
        txtDB001657.Properties.Appearance.Options.UseTextOptions = True
        txtDB001657.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDB001657.Properties.CharacterCasing = CharacterCasing.Upper
        txtDB001657.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDB001657.Properties.MaskSettings.Set("mask", "n")
        txtDB001657.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDB001657.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDB001657.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDB001657.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        txtDB001657.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDB001657.Properties.MaxLength = 11
        txtDB001657.Properties.NullText = "0"
        txtDB001657.Properties.NullValuePrompt = "0"
        txtDB001657.Properties.UseMaskAsDisplayFormat = True
        txtDB001657.Size = New System.Drawing.Size(100, 20)
        txtDB001657.TabIndex = 3
        '
        'txtDB001656
        '
        txtDB001656.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtDB001656.Location = New System.Drawing.Point(63, 56)
        txtDB001656.Name = "txtDB001656"
        txtDB001656.Properties.Appearance.Options.UseTextOptions = True
        txtDB001656.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDB001656.Properties.CharacterCasing = CharacterCasing.Upper
        txtDB001656.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDB001656.Properties.MaskSettings.Set("mask", "n")
        txtDB001656.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDB001656.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDB001656.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDB001656.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        txtDB001656.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDB001656.Properties.MaxLength = 11
        txtDB001656.Properties.NullText = "0"
        txtDB001656.Properties.NullValuePrompt = "0"
        txtDB001656.Properties.UseMaskAsDisplayFormat = True
        txtDB001656.Size = New System.Drawing.Size(100, 20)
        txtDB001656.TabIndex = 1
        '
        'Label852
        '
        Label852.BackColor = System.Drawing.Color.Transparent
        Label852.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label852.Location = New System.Drawing.Point(250, 23)
        Label852.Name = "Label852"
        Label852.Size = New System.Drawing.Size(244, 30)
        Label852.TabIndex = 2
        Label852.Text = "657 - Somme già assoggettate a tassazione ordinaria da assoggettare ad imposta sos" & _
    "titutiva"
        Label852.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label853
        '
        Label853.BackColor = System.Drawing.Color.Transparent
        Label853.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label853.Location = New System.Drawing.Point(5, 23)
        Label853.Name = "Label853"
        Label853.Size = New System.Drawing.Size(239, 30)
        Label853.TabIndex = 0
        Label853.Text = "656 - Somme già assoggettate ad imposta sostitutiva da assoggettare a tassazione o" & _
    "rdinaria"
        Label853.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'GroupControl66
        '
        GroupControl66.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        GroupControl66.Controls.Add(txtDB001655)
        GroupControl66.Controls.Add(txtDB001654)
        GroupControl66.Controls.Add(txtDB001653)
        GroupControl66.Controls.Add(Label848)
        GroupControl66.Controls.Add(Label106)
        GroupControl66.Controls.Add(Label105)
        GroupControl66.Controls.Add(txtDB001652)
        GroupControl66.Controls.Add(txtDB001651)
        GroupControl66.Controls.Add(Label103)
        GroupControl66.Controls.Add(Label104)
        GroupControl66.Location = New System.Drawing.Point(10, 72)
        GroupControl66.Name = "GroupControl66"
        GroupControl66.Size = New System.Drawing.Size(1231, 79)
        GroupControl66.TabIndex = 0
        GroupControl66.Text = "SOMME ASSOGGETTATE AD IMPOSTA SOSTITUTIVA - MANCE"
        '
        'txtDB001655
        '
        txtDB001655.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtDB001655.Location = New System.Drawing.Point(728, 53)
        txtDB001655.Name = "txtDB001655"
        txtDB001655.Properties.Appearance.Options.UseTextOptions = True
        txtDB001655.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDB001655.Properties.CharacterCasing = CharacterCasing.Upper
        txtDB001655.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDB001655.Properties.MaskSettings.Set("mask", "n")
        txtDB001655.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDB001655.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDB001655.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDB001655.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        txtDB001655.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDB001655.Properties.MaxLength = 11
        txtDB001655.Properties.NullText = "0"
        txtDB001655.Properties.NullValuePrompt = "0"
        txtDB001655.Properties.UseMaskAsDisplayFormat = True
        txtDB001655.Size = New System.Drawing.Size(100, 20)
        txtDB001655.TabIndex = 9
        '
        'txtDB001654
        '
        txtDB001654.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtDB001654.Location = New System.Drawing.Point(552, 53)
        txtDB001654.Name = "txtDB001654"
        txtDB001654.Properties.Appearance.Options.UseTextOptions = True
        txtDB001654.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDB001654.Properties.CharacterCasing = CharacterCasing.Upper
        txtDB001654.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDB001654.Properties.MaskSettings.Set("mask", "n")
        txtDB001654.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDB001654.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDB001654.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDB001654.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        txtDB001654.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDB001654.Properties.MaxLength = 11
        txtDB001654.Properties.NullText = "0"
        txtDB001654.Properties.NullValuePrompt = "0"
        txtDB001654.Properties.UseMaskAsDisplayFormat = True
        txtDB001654.Size = New System.Drawing.Size(100, 20)
        txtDB001654.TabIndex = 7
        '
        'txtDB001653
        '
        txtDB001653.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtDB001653.Location = New System.Drawing.Point(394, 53)
        txtDB001653.Name = "txtDB001653"
        txtDB001653.Properties.Appearance.Options.UseTextOptions = True
        txtDB001653.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDB001653.Properties.CharacterCasing = CharacterCasing.Upper
        txtDB001653.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDB001653.Properties.MaskSettings.Set("mask", "n")
        txtDB001653.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDB001653.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDB001653.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDB001653.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        txtDB001653.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDB001653.Properties.MaxLength = 11
        txtDB001653.Properties.NullText = "0"
        txtDB001653.Properties.NullValuePrompt = "0"
        txtDB001653.Properties.UseMaskAsDisplayFormat = True
        txtDB001653.Size = New System.Drawing.Size(100, 20)
        txtDB001653.TabIndex = 5
        '
        'Label848
        '
        Label848.BackColor = System.Drawing.Color.Transparent
        Label848.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label848.Location = New System.Drawing.Point(691, 35)
        Label848.Name = "Label848"
        Label848.Size = New System.Drawing.Size(185, 15)
        Label848.TabIndex = 8
        Label848.Text = "655 - Mance assoggettate ad imposta "
        Label848.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label106
        '
        Label106.BackColor = System.Drawing.Color.Transparent
        Label106.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label106.Location = New System.Drawing.Point(510, 35)
        Label106.Name = "Label106"
        Label106.Size = New System.Drawing.Size(175, 15)
        Label106.TabIndex = 6
        Label106.Text = "654 - Imposta sostitutiva sospesa"
        Label106.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label105
        '
        Label105.BackColor = System.Drawing.Color.Transparent
        Label105.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label105.Location = New System.Drawing.Point(381, 35)
        Label105.Name = "Label105"
        Label105.Size = New System.Drawing.Size(123, 15)
        Label105.TabIndex = 4
        Label105.Text = "653 - Imposta sostitutiva"
        Label105.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001652
        '
        txtDB001652.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtDB001652.Location = New System.Drawing.Point(226, 53)
        txtDB001652.Name = "txtDB001652"
        txtDB001652.Properties.Appearance.Options.UseTextOptions = True
        txtDB001652.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDB001652.Properties.CharacterCasing = CharacterCasing.Upper
        txtDB001652.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDB001652.Properties.MaskSettings.Set("mask", "n")
        txtDB001652.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDB001652.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDB001652.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDB001652.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        txtDB001652.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDB001652.Properties.MaxLength = 11
        txtDB001652.Properties.NullText = "0"
        txtDB001652.Properties.NullValuePrompt = "0"
        txtDB001652.Properties.UseMaskAsDisplayFormat = True
        txtDB001652.Size = New System.Drawing.Size(100, 20)
        txtDB001652.TabIndex = 3
        '
        'txtDB001651
        '
        txtDB001651.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtDB001651.Location = New System.Drawing.Point(28, 53)
        txtDB001651.Name = "txtDB001651"
        txtDB001651.Properties.Appearance.Options.UseTextOptions = True
        txtDB001651.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDB001651.Properties.CharacterCasing = CharacterCasing.Upper
        txtDB001651.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDB001651.Properties.MaskSettings.Set("mask", "n")
        txtDB001651.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDB001651.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDB001651.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDB001651.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        txtDB001651.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDB001651.Properties.MaxLength = 11
        txtDB001651.Properties.NullText = "0"
        txtDB001651.Properties.NullValuePrompt = "0"
        txtDB001651.Properties.UseMaskAsDisplayFormat = True
        txtDB001651.Size = New System.Drawing.Size(100, 20)
        txtDB001651.TabIndex = 1
        '
        'Label103
        '
        Label103.BackColor = System.Drawing.Color.Transparent
        Label103.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label103.Location = New System.Drawing.Point(185, 35)
        Label103.Name = "Label103"
        Label103.Size = New System.Drawing.Size(190, 15)
        Label103.TabIndex = 2
        Label103.Text = "652 - Mance assoggettate ad imposta "
        Label103.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label104
        '
        Label104.BackColor = System.Drawing.Color.Transparent
        Label104.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label104.Location = New System.Drawing.Point(5, 35)
        Label104.Name = "Label104"
        Label104.Size = New System.Drawing.Size(183, 15)
        Label104.TabIndex = 0
        Label104.Text = "651 - Totale Reddito settore turistico "
        Label104.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'GroupControl65
        '
        GroupControl65.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        GroupControl65.Controls.Add(chkDB001683)
        GroupControl65.Controls.Add(chkDB001682)
        GroupControl65.Controls.Add(txtDB001681)
        GroupControl65.Controls.Add(Label460)
        GroupControl65.Location = New System.Drawing.Point(10, 374)
        GroupControl65.Name = "GroupControl65"
        GroupControl65.Size = New System.Drawing.Size(1229, 69)
        GroupControl65.TabIndex = 2
        GroupControl65.Text = "CASI PARTICOLARI OPERAZIONI STRAORDINARIE"
        '
        'chkDB001683
        '
        chkDB001683.Location = New System.Drawing.Point(309, 39)
        chkDB001683.Name = "chkDB001683"
        chkDB001683.Properties.Caption = "683 - Compensi non aventi carattere fisso e continuativo"
        chkDB001683.Size = New System.Drawing.Size(309, 20)
        chkDB001683.TabIndex = 3
        '
        'chkDB001682
        '
        chkDB001682.Location = New System.Drawing.Point(170, 39)
        chkDB001682.Name = "chkDB001682"
        chkDB001682.Properties.Caption = "682 - Vedere istruzioni"
        chkDB001682.Size = New System.Drawing.Size(133, 20)
        chkDB001682.TabIndex = 2
        '
        'txtDB001681
        '
        txtDB001681.Location = New System.Drawing.Point(4, 39)
        txtDB001681.Name = "txtDB001681"
        txtDB001681.Properties.CharacterCasing = CharacterCasing.Upper
        txtDB001681.Properties.MaxLength = 16
        txtDB001681.Size = New System.Drawing.Size(160, 20)
        txtDB001681.TabIndex = 1
        '
        'Label460
        '
        Label460.AutoSize = True
        Label460.Location = New System.Drawing.Point(5, 23)
        Label460.Name = "Label460"
        Label460.Size = New System.Drawing.Size(100, 13)
        Label460.TabIndex = 0
        Label460.Text = "681 - Codice fiscale"
        '
        'UiTabPageG10
        '
        UiTabPageG10.Controls.Add(GroupControl33)
        UiTabPageG10.Controls.Add(GroupControl25)
        UiTabPageG10.Name = "UiTabPageG10"
        UiTabPageG10.Size = New System.Drawing.Size(1244, 544)
        UiTabPageG10.Text = "FISCALI pag.10"
        '
        'GroupControl33
        '
        GroupControl33.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        GroupControl33.Controls.Add(chkDB001713)
        GroupControl33.Controls.Add(txtDB001712)
        GroupControl33.Controls.Add(txtDB001711)
        GroupControl33.Controls.Add(cmbDB001710)
        GroupControl33.Controls.Add(cmbDB001709)
        GroupControl33.Controls.Add(txtDB001708)
        GroupControl33.Controls.Add(txtDB001707)
        GroupControl33.Controls.Add(chkDB001706)
        GroupControl33.Controls.Add(txtDB001705)
        GroupControl33.Controls.Add(txtDB001704)
        GroupControl33.Controls.Add(cmbDB001703)
        GroupControl33.Controls.Add(cmbDB001702)
        GroupControl33.Controls.Add(txtDB001701)
        GroupControl33.Controls.Add(Label693)
        GroupControl33.Controls.Add(Label694)
        GroupControl33.Controls.Add(Label695)
        GroupControl33.Controls.Add(Label696)
        GroupControl33.Controls.Add(Label697)
        GroupControl33.Controls.Add(Label692)
        GroupControl33.Controls.Add(Label691)
        GroupControl33.Controls.Add(Label690)
        GroupControl33.Controls.Add(Label649)
        GroupControl33.Controls.Add(Label647)
        GroupControl33.Controls.Add(Label648)
        GroupControl33.Controls.Add(Label650)
        GroupControl33.Controls.Add(Label646)
        GroupControl33.Location = New System.Drawing.Point(5, 297)
        GroupControl33.Name = "GroupControl33"
        GroupControl33.Size = New System.Drawing.Size(1236, 188)
        GroupControl33.TabIndex = 1
        GroupControl33.Text = "RIMBORSI DI BENI E SERVIZI NON SOGGETTI A TASSAZIONE - ART. 51 TUIR"
        '
        'chkDB001713
        '
        chkDB001713.Location = New System.Drawing.Point(522, 163)
        chkDB001713.Name = "chkDB001713"
        chkDB001713.Properties.Caption = "713 - Spesa rimborsata riferita al dipendente"
        chkDB001713.Size = New System.Drawing.Size(253, 20)
        chkDB001713.TabIndex = 25
        '
        'txtDB001712
        '
        txtDB001712.Location = New System.Drawing.Point(356, 162)
        txtDB001712.Name = "txtDB001712"
        txtDB001712.Properties.CharacterCasing = CharacterCasing.Upper
        txtDB001712.Properties.MaxLength = 16
        txtDB001712.Size = New System.Drawing.Size(160, 20)
        txtDB001712.TabIndex = 24
        '
        'txtDB001711
        '
        txtDB001711.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtDB001711.Location = New System.Drawing.Point(605, 137)
        txtDB001711.Name = "txtDB001711"
        txtDB001711.Properties.Appearance.Options.UseTextOptions = True
        txtDB001711.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDB001711.Properties.CharacterCasing = CharacterCasing.Upper
        txtDB001711.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDB001711.Properties.MaskSettings.Set("mask", "n")
        txtDB001711.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDB001711.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDB001711.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDB001711.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        txtDB001711.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDB001711.Properties.MaxLength = 11
        txtDB001711.Properties.NullText = "0"
        txtDB001711.Properties.NullValuePrompt = "0"
        txtDB001711.Properties.UseMaskAsDisplayFormat = True
        txtDB001711.Size = New System.Drawing.Size(100, 20)
        txtDB001711.TabIndex = 22
        '
        'cmbDB001710
        '
        cmbDB001710.Location = New System.Drawing.Point(477, 136)
        cmbDB001710.Name = "cmbDB001710"
        cmbDB001710.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        cmbDB001710.Size = New System.Drawing.Size(53, 20)
        cmbDB001710.TabIndex = 20
        '
        'cmbDB001709
        '
        cmbDB001709.Location = New System.Drawing.Point(333, 136)
        cmbDB001709.Name = "cmbDB001709"
        cmbDB001709.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        cmbDB001709.Size = New System.Drawing.Size(53, 20)
        cmbDB001709.TabIndex = 18
        '
        'txtDB001708
        '
        txtDB001708.Location = New System.Drawing.Point(198, 136)
        txtDB001708.Name = "txtDB001708"
        txtDB001708.Properties.Appearance.Options.UseTextOptions = True
        txtDB001708.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        txtDB001708.Properties.CharacterCasing = CharacterCasing.Upper
        txtDB001708.Properties.MaxLength = 4
        txtDB001708.Size = New System.Drawing.Size(55, 20)
        txtDB001708.TabIndex = 16
        '
        'txtDB001707
        '
        txtDB001707.Location = New System.Drawing.Point(13, 136)
        txtDB001707.Name = "txtDB001707"
        txtDB001707.Properties.CharacterCasing = CharacterCasing.Upper
        txtDB001707.Properties.MaxLength = 16
        txtDB001707.Size = New System.Drawing.Size(160, 20)
        txtDB001707.TabIndex = 14
        '
        'chkDB001706
        '
        chkDB001706.Location = New System.Drawing.Point(517, 82)
        chkDB001706.Name = "chkDB001706"
        chkDB001706.Properties.Caption = "706 - Spesa rimborsata riferita al dipendente"
        chkDB001706.Size = New System.Drawing.Size(253, 20)
        chkDB001706.TabIndex = 11
        '
        'txtDB001705
        '
        txtDB001705.Location = New System.Drawing.Point(351, 82)
        txtDB001705.Name = "txtDB001705"
        txtDB001705.Properties.CharacterCasing = CharacterCasing.Upper
        txtDB001705.Properties.MaxLength = 16
        txtDB001705.Size = New System.Drawing.Size(160, 20)
        txtDB001705.TabIndex = 10
        '
        'txtDB001704
        '
        txtDB001704.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtDB001704.Location = New System.Drawing.Point(417, 56)
        txtDB001704.Name = "txtDB001704"
        txtDB001704.Properties.Appearance.Options.UseTextOptions = True
        txtDB001704.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtDB001704.Properties.CharacterCasing = CharacterCasing.Upper
        txtDB001704.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtDB001704.Properties.MaskSettings.Set("mask", "n")
        txtDB001704.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        txtDB001704.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        txtDB001704.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        txtDB001704.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Null)
        txtDB001704.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        txtDB001704.Properties.MaxLength = 11
        txtDB001704.Properties.NullText = "0"
        txtDB001704.Properties.NullValuePrompt = "0"
        txtDB001704.Properties.UseMaskAsDisplayFormat = True
        txtDB001704.Size = New System.Drawing.Size(100, 20)
        txtDB001704.TabIndex = 8
        '
        'cmbDB001703
        '
        cmbDB001703.Location = New System.Drawing.Point(292, 56)
        cmbDB001703.Name = "cmbDB001703"
        cmbDB001703.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        cmbDB001703.Size = New System.Drawing.Size(53, 20)
        cmbDB001703.TabIndex = 6
        '
        'cmbDB001702
        '
        cmbDB001702.Location = New System.Drawing.Point(132, 56)
        cmbDB001702.Name = "cmbDB001702"
        cmbDB001702.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        cmbDB001702.Size = New System.Drawing.Size(53, 20)
        cmbDB001702.TabIndex = 4
        '
        'txtDB001701
        '
        txtDB001701.Location = New System.Drawing.Point(13, 56)
        txtDB001701.Name = "txtDB001701"
        txtDB001701.Properties.Appearance.Options.UseTextOptions = True
        txtDB001701.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        txtDB001701.Properties.CharacterCasing = CharacterCasing.Upper
        txtDB001701.Properties.MaxLength = 4
        txtDB001701.Size = New System.Drawing.Size(55, 20)
        txtDB001701.TabIndex = 2
        '
        'Label693
        '
        Label693.AutoSize = True
        Label693.Location = New System.Drawing.Point(423, 121)
        Label693.Name = "Label693"
        Label693.Size = New System.Drawing.Size(148, 13)
        Label693.TabIndex = 19
        Label693.Text = "710 - Codice onere deducibile"
        '
        'Label694
        '
        Label694.BackColor = System.Drawing.Color.Transparent
        Label694.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label694.Location = New System.Drawing.Point(195, 120)
        Label694.Name = "Label694"
        Label694.Size = New System.Drawing.Size(71, 14)
        Label694.TabIndex = 15
        Label694.Text = "708 - Anno rif."
        Label694.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label695
        '
        Label695.AutoSize = True
        Label695.Location = New System.Drawing.Point(279, 120)
        Label695.Name = "Label695"
        Label695.Size = New System.Drawing.Size(145, 13)
        Label695.TabIndex = 17
        Label695.Text = "709 - Codice onere detraibile"
        '
        'Label696
        '
        Label696.AutoSize = True
        Label696.Location = New System.Drawing.Point(590, 121)
        Label696.Name = "Label696"
        Label696.Size = New System.Drawing.Size(127, 13)
        Label696.TabIndex = 21
        Label696.Text = "711 - Importo rimborsato"
        '
        'Label697
        '
        Label697.AutoSize = True
        Label697.Location = New System.Drawing.Point(15, 165)
        Label697.Name = "Label697"
        Label697.Size = New System.Drawing.Size(335, 13)
        Label697.TabIndex = 23
        Label697.Text = "712 - Codice fiscale del soggetto a cui si riferisce la spesa rimborsata"
        '
        'Label692
        '
        Label692.AutoSize = True
        Label692.Location = New System.Drawing.Point(28, 120)
        Label692.Name = "Label692"
        Label692.Size = New System.Drawing.Size(100, 13)
        Label692.TabIndex = 13
        Label692.Text = "707 - Codice fiscale"
        '
        'Label691
        '
        Label691.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label691.Location = New System.Drawing.Point(10, 104)
        Label691.Name = "Label691"
        Label691.Size = New System.Drawing.Size(797, 13)
        Label691.TabIndex = 12
        Label691.Text = resources.GetString("Label691.Text")
        Label691.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label690
        '
        Label690.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label690.Location = New System.Drawing.Point(7, 23)
        Label690.Name = "Label690"
        Label690.Size = New System.Drawing.Size(797, 13)
        Label690.TabIndex = 0
        Label690.Text = resources.GetString("Label690.Text")
        Label690.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label649
        '
        Label649.AutoSize = True
        Label649.Location = New System.Drawing.Point(238, 41)
        Label649.Name = "Label649"
        Label649.Size = New System.Drawing.Size(148, 13)
        Label649.TabIndex = 5
        Label649.Text = "703 - Codice onere deducibile"
        '
        'Label647
        '
        Label647.BackColor = System.Drawing.Color.Transparent
        Label647.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label647.Location = New System.Drawing.Point(10, 40)
        Label647.Name = "Label647"
        Label647.Size = New System.Drawing.Size(71, 14)
        Label647.TabIndex = 1
        Label647.Text = "701 - Anno rif."
        Label647.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label648
        '
        Label648.AutoSize = True
        Label648.Location = New System.Drawing.Point(94, 40)
        Label648.Name = "Label648"
        Label648.Size = New System.Drawing.Size(145, 13)
        Label648.TabIndex = 3
        Label648.Text = "702 - Codice onere detraibile"
        '
        'Label650
        '
        Label650.AutoSize = True
        Label650.Location = New System.Drawing.Point(405, 41)
        Label650.Name = "Label650"
        Label650.Size = New System.Drawing.Size(127, 13)
        Label650.TabIndex = 7
        Label650.Text = "704 - Importo rimborsato"
        '
        'Label646
        '
        Label646.AutoSize = True
        Label646.Location = New System.Drawing.Point(10, 85)
        Label646.Name = "Label646"
        Label646.Size = New System.Drawing.Size(335, 13)
        Label646.TabIndex = 9
        Label646.Text = "705 - Codice fiscale del soggetto a cui si riferisce la spesa rimborsata"
        '
        'GroupControl25
        '
        GroupControl25.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        GroupControl25.Controls.Add(udDB609010)
        GroupControl25.Controls.Add(udDB608010)
        GroupControl25.Controls.Add(udDB607010)
        GroupControl25.Controls.Add(udDB606010)
        GroupControl25.Controls.Add(udDB605010)
        GroupControl25.Controls.Add(udDB604010)
        GroupControl25.Controls.Add(udDB603010)
        GroupControl25.Controls.Add(udDB602010)
        GroupControl25.Controls.Add(Label808)
        GroupControl25.Controls.Add(chkDB609008)
        GroupControl25.Controls.Add(chkDB609B07)
        GroupControl25.Controls.Add(txtDB609A07)
        GroupControl25.Controls.Add(udDB609006)
        GroupControl25.Controls.Add(txtDB609005)
        GroupControl25.Controls.Add(cmbDB609001)
        GroupControl25.Controls.Add(chkDB608008)
        GroupControl25.Controls.Add(chkDB608B07)
        GroupControl25.Controls.Add(txtDB608A07)
        GroupControl25.Controls.Add(udDB608006)
        GroupControl25.Controls.Add(txtDB608005)
        GroupControl25.Controls.Add(cmbDB608001)
        GroupControl25.Controls.Add(chkDB607008)
        GroupControl25.Controls.Add(chkDB607B07)
        GroupControl25.Controls.Add(txtDB607A07)
        GroupControl25.Controls.Add(udDB607006)
        GroupControl25.Controls.Add(txtDB607005)
        GroupControl25.Controls.Add(cmbDB607001)
        GroupControl25.Controls.Add(chkDB606008)
        GroupControl25.Controls.Add(chkDB606B07)
        GroupControl25.Controls.Add(txtDB606A07)
        GroupControl25.Controls.Add(udDB606006)
        GroupControl25.Controls.Add(txtDB606005)
        GroupControl25.Controls.Add(cmbDB606001)
        GroupControl25.Controls.Add(chkDB605008)
        GroupControl25.Controls.Add(chkDB605B07)
        GroupControl25.Controls.Add(txtDB605A07)
        GroupControl25.Controls.Add(udDB605006)
        GroupControl25.Controls.Add(txtDB605005)
        GroupControl25.Controls.Add(cmbDB605001)
        GroupControl25.Controls.Add(chkDB604008)
        GroupControl25.Controls.Add(chkDB604B07)
        GroupControl25.Controls.Add(txtDB604A07)
        GroupControl25.Controls.Add(udDB604006)
        GroupControl25.Controls.Add(txtDB604005)
        GroupControl25.Controls.Add(cmbDB604001)
        GroupControl25.Controls.Add(chkDB603008)
        GroupControl25.Controls.Add(chkDB603B07)
        GroupControl25.Controls.Add(txtDB603A07)
        GroupControl25.Controls.Add(udDB603006)
        GroupControl25.Controls.Add(txtDB603005)
        GroupControl25.Controls.Add(cmbDB603001)
        GroupControl25.Controls.Add(chkDB602008)
        GroupControl25.Controls.Add(chkDB602B07)
        GroupControl25.Controls.Add(txtDB602A07)
        GroupControl25.Controls.Add(udDB602006)
        GroupControl25.Controls.Add(txtDB602005)
        GroupControl25.Controls.Add(cmbDB602001)
        GroupControl25.Controls.Add(udDB601006)
        GroupControl25.Controls.Add(txtDB601005)
        GroupControl25.Controls.Add(Label233)
        GroupControl25.Controls.Add(Label218)
        GroupControl25.Controls.Add(Label217)
        GroupControl25.Controls.Add(Label216)
        GroupControl25.Controls.Add(Label215)
        GroupControl25.Controls.Add(Label214)
        GroupControl25.Controls.Add(Label213)
        GroupControl25.Controls.Add(Label212)
        GroupControl25.Controls.Add(Label211)
        GroupControl25.Controls.Add(Label210)
        GroupControl25.Controls.Add(Label237)
        GroupControl25.Controls.Add(Label236)
        GroupControl25.Controls.Add(Label232)
        GroupControl25.Controls.Add(Label231)
        GroupControl25.Controls.Add(Label209)
    End Sub

End Class
