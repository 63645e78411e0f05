Partial Class frmCU
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        CType(Me.txtDB001004.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001004.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001004.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001004.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001004.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001004.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB001004.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001004.Properties.MaxLength = 11
        Me.txtDB001004.Properties.NullText = "0"
        Me.txtDB001004.Properties.NullValuePrompt = "0"
        Me.txtDB001004.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001004.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001004.TabIndex = 7
        Me.txtDB001003.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001003.Location = New System.Drawing.Point(321, 65)
        Me.txtDB001003.Name = "txtDB001003"
        Me.txtDB001003.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001003.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001003.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001003.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001003.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001003.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001003.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001003.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001003.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB001003.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001003.Properties.MaxLength = 11
        Me.txtDB001003.Properties.NullText = "0"
        Me.txtDB001003.Properties.NullValuePrompt = "0"
        Me.txtDB001003.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001003.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001003.TabIndex = 5
        Me.txtDB001002.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001002.Location = New System.Drawing.Point(163, 65)
        Me.txtDB001002.Name = "txtDB001002"
        Me.txtDB001002.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001002.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001002.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001002.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001002.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001002.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001002.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001002.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001002.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB001002.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001002.Properties.MaxLength = 11
        Me.txtDB001002.Properties.NullText = "0"
        Me.txtDB001002.Properties.NullValuePrompt = "0"
        Me.txtDB001002.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001002.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001002.TabIndex = 3
        Me.txtDB001001.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001001.Location = New System.Drawing.Point(8, 65)
        Me.txtDB001001.Name = "txtDB001001"
        Me.txtDB001001.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001001.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001001.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001001.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001001.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001001.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001001.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001001.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001001.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB001001.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001001.Properties.MaxLength = 11
        Me.txtDB001001.Properties.NullText = "0"
        Me.txtDB001001.Properties.NullValuePrompt = "0"
        Me.txtDB001001.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001001.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001001.TabIndex = 1
        Me.chkDB001010.Location = New System.Drawing.Point(444, 132)
        Me.chkDB001010.Name = "chkDB001010"
        Me.chkDB001010.Properties.Caption = "10 - In forza al 31/12"
        Me.chkDB001010.Size = New System.Drawing.Size(131, 20)
        Me.chkDB001010.TabIndex = 20
        Me.Label809.BackColor = System.Drawing.Color.Transparent
        Me.Label809.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label809.Location = New System.Drawing.Point(662, 102)
        Me.Label809.Name = "Label809"
        Me.Label809.Size = New System.Drawing.Size(98, 27)
        Me.Label809.TabIndex = 23
        Me.Label809.Text = "12 - Redditi erogati in franchi"
        Me.Label809.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label315.BackColor = System.Drawing.Color.Transparent
        Me.Label315.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label315.Location = New System.Drawing.Point(540, 114)
        Me.Label315.Name = "Label315"
        Me.Label315.Size = New System.Drawing.Size(118, 15)
        Me.Label315.TabIndex = 21
        Me.Label315.Text = "11 - Periodi particolari"
        Me.Label315.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(254, 85)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(498, 15)
        Me.Label31.TabIndex = 15
        Me.Label31.Text = "                                                          RAPPORTO DI LAVORO                                                          "
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(334, 114)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(118, 15)
        Me.Label30.TabIndex = 18
        Me.Label30.Text = "9 - Data di cessazione"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(246, 114)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(99, 15)
        Me.Label29.TabIndex = 16
        Me.Label29.Text = "8 - Data di inizio"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(127, 114)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(117, 15)
        Me.Label28.TabIndex = 13
        Me.Label28.Text = "7 - Pensione"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(8, 85)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(255, 15)
        Me.Label27.TabIndex = 10
        Me.Label27.Text = "Numero di giorni per i quali spettano le detrazioni"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(8, 114)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(117, 15)
        Me.Label26.TabIndex = 11
        Me.Label26.Text = "6 - Lavoro dipendente"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(628, 25)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(149, 34)
        Me.Label25.TabIndex = 8
        Me.Label25.Text = "5 - Assegni periodici corrisposti dal coniuge"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(473, 25)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(149, 34)
        Me.Label24.TabIndex = 6
        Me.Label24.Text = "4 - Altri redditi assimilati"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(318, 25)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(149, 34)
        Me.Label23.TabIndex = 4
        Me.Label23.Text = "3 - Redditi di pensione"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(160, 23)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(151, 39)
        Me.Label22.TabIndex = 2
        Me.Label22.Text = "2 - Redditi di lavoro dipendente e assimilati con contratto a tempo determinato"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(5, 23)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(162, 39)
        Me.Label21.TabIndex = 0
        Me.Label21.Text = "1 - Redditi di lavoro dipendente e assimilati con contratto a tempo indeterminato"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.GroupControl7.Controls.Add(Me.cmdEliminaModuloG)
        Me.GroupControl7.Controls.Add(Me.cmdNuovoModuloG)
        Me.GroupControl7.Controls.Add(Me.udNModuliG)
        Me.GroupControl7.Location = New System.Drawing.Point(3, 3)
        Me.GroupControl7.Name = "GroupControl7"
        Me.GroupControl7.Size = New System.Drawing.Size(321, 55)
        Me.GroupControl7.TabIndex = 0
        Me.GroupControl7.Text = "Numero Modulo"
        Me.cmdEliminaModuloG.Location = New System.Drawing.Point(197, 26)
        Me.cmdEliminaModuloG.Name = "cmdEliminaModuloG"
        Me.cmdEliminaModuloG.Size = New System.Drawing.Size(114, 21)
        Me.cmdEliminaModuloG.TabIndex = 2
        Me.cmdEliminaModuloG.Text = "Elimina modulo"
        Me.cmdNuovoModuloG.Location = New System.Drawing.Point(77, 26)
        Me.cmdNuovoModuloG.Name = "cmdNuovoModuloG"
        Me.cmdNuovoModuloG.Size = New System.Drawing.Size(114, 21)
        Me.cmdNuovoModuloG.TabIndex = 1
        Me.cmdNuovoModuloG.Text = "Aggiungi modulo"
        Me.udNModuliG.Location = New System.Drawing.Point(7, 26)
        Me.udNModuliG.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.udNModuliG.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.udNModuliG.Name = "udNModuliG"
        Me.udNModuliG.Size = New System.Drawing.Size(64, 21)
        Me.udNModuliG.TabIndex = 0
        Me.udNModuliG.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.udNModuliG.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.GroupControl8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl8.Controls.Add(Me.txtDB001036)
        Me.GroupControl8.Controls.Add(Me.txtDB001035)
        Me.GroupControl8.Controls.Add(Me.txtDB001034)
        Me.GroupControl8.Controls.Add(Me.txtDB001033)
        Me.GroupControl8.Controls.Add(Me.txtDB001032)
        Me.GroupControl8.Controls.Add(Me.txtDB001031)
        Me.GroupControl8.Controls.Add(Me.txtDB001030)
        Me.GroupControl8.Controls.Add(Me.txtDB001029)
        Me.GroupControl8.Controls.Add(Me.txtDB001028)
        Me.GroupControl8.Controls.Add(Me.txtDB001027)
        Me.GroupControl8.Controls.Add(Me.txtDB001026)
        Me.GroupControl8.Controls.Add(Me.txtDB001025)
        Me.GroupControl8.Controls.Add(Me.txtDB001024)
        Me.GroupControl8.Controls.Add(Me.txtDB001023)
        Me.GroupControl8.Controls.Add(Me.txtDB001022)
        Me.GroupControl8.Controls.Add(Me.txtDB001021)
        Me.GroupControl8.Controls.Add(Me.Label48)
        Me.GroupControl8.Controls.Add(Me.Label47)
        Me.GroupControl8.Controls.Add(Me.Label46)
        Me.GroupControl8.Controls.Add(Me.Label319)
        Me.GroupControl8.Controls.Add(Me.Label318)
        Me.GroupControl8.Controls.Add(Me.Label317)
        Me.GroupControl8.Controls.Add(Me.Label316)
        Me.GroupControl8.Controls.Add(Me.Label42)
        Me.GroupControl8.Controls.Add(Me.Label41)
        Me.GroupControl8.Controls.Add(Me.Label40)
        Me.GroupControl8.Controls.Add(Me.Label39)
        Me.GroupControl8.Controls.Add(Me.Label38)
        Me.GroupControl8.Controls.Add(Me.Label37)
        Me.GroupControl8.Controls.Add(Me.Label36)
        Me.GroupControl8.Controls.Add(Me.Label35)
        Me.GroupControl8.Controls.Add(Me.Label34)
        Me.GroupControl8.Controls.Add(Me.Label33)
        Me.GroupControl8.Controls.Add(Me.Label32)
        Me.GroupControl8.Location = New System.Drawing.Point(3, 224)
        Me.GroupControl8.Name = "GroupControl8"
        Me.GroupControl8.Size = New System.Drawing.Size(1231, 272)
        Me.GroupControl8.TabIndex = 2
        Me.GroupControl8.Text = "RITENUTE"
        Me.txtDB001036.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001036.Location = New System.Drawing.Point(506, 241)
        Me.txtDB001036.Name = "txtDB001036"
        Me.txtDB001036.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001036.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001036.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001036.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001036.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001036.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001036.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001036.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001036.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB001036.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001036.Properties.MaxLength = 11
        Me.txtDB001036.Properties.NullText = "0"
        Me.txtDB001036.Properties.NullValuePrompt = "0"
        Me.txtDB001036.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001036.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001036.TabIndex = 33
        Me.txtDB001035.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001035.Location = New System.Drawing.Point(315, 241)
        Me.txtDB001035.Name = "txtDB001035"
        Me.txtDB001035.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001035.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001035.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001035.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001035.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001035.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001035.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001035.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001035.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB001035.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001035.Properties.MaxLength = 11
        Me.txtDB001035.Properties.NullText = "0"
        Me.txtDB001035.Properties.NullValuePrompt = "0"
        Me.txtDB001035.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001035.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001035.TabIndex = 31
        Me.txtDB001034.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001034.Location = New System.Drawing.Point(157, 241)
        Me.txtDB001034.Name = "txtDB001034"
        Me.txtDB001034.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001034.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001034.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001034.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001034.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001034.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001034.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001034.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001034.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB001034.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001034.Properties.MaxLength = 11
        Me.txtDB001034.Properties.NullText = "0"
        Me.txtDB001034.Properties.NullValuePrompt = "0"
        Me.txtDB001034.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001034.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001034.TabIndex = 29
        Me.txtDB001033.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001033.Location = New System.Drawing.Point(8, 241)
        Me.txtDB001033.Name = "txtDB001033"
        Me.txtDB001033.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001033.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001033.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001033.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001033.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001033.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001033.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001033.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001033.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB001033.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001033.Properties.MaxLength = 11
        Me.txtDB001033.Properties.NullText = "0"
        Me.txtDB001033.Properties.NullValuePrompt = "0"
        Me.txtDB001033.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001033.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001033.TabIndex = 27
        Me.txtDB001032.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001032.Location = New System.Drawing.Point(315, 180)
        Me.txtDB001032.Name = "txtDB001032"
        Me.txtDB001032.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001032.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001032.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001032.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001032.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001032.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001032.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001032.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001032.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB001032.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001032.Properties.MaxLength = 11
        Me.txtDB001032.Properties.NullText = "0"
        Me.txtDB001032.Properties.NullValuePrompt = "0"
        Me.txtDB001032.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001032.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001032.TabIndex = 24
        Me.txtDB001031.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001031.Location = New System.Drawing.Point(157, 180)
        Me.txtDB001031.Name = "txtDB001031"
        Me.txtDB001031.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001031.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001031.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001031.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001031.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001031.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001031.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001031.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001031.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB001031.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001031.Properties.MaxLength = 11
        Me.txtDB001031.Properties.NullText = "0"
        Me.txtDB001031.Properties.NullValuePrompt = "0"
        Me.txtDB001031.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001031.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001031.TabIndex = 22
        Me.txtDB001030.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001030.Location = New System.Drawing.Point(8, 180)
        Me.txtDB001030.Name = "txtDB001030"
        Me.txtDB001030.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001030.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001030.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001030.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001030.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001030.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001030.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001030.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001030.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB001030.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001030.Properties.MaxLength = 11
        Me.txtDB001030.Properties.NullText = "0"
        Me.txtDB001030.Properties.NullValuePrompt = "0"
        Me.txtDB001030.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001030.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001030.TabIndex = 20
        Me.txtDB001029.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001029.Location = New System.Drawing.Point(631, 120)
        Me.txtDB001029.Name = "txtDB001029"
        Me.txtDB001029.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001029.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001029.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001029.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001029.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001029.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001029.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001029.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001029.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB001029.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001029.Properties.MaxLength = 11
        Me.txtDB001029.Properties.NullText = "0"
        Me.txtDB001029.Properties.NullValuePrompt = "0"
        Me.txtDB001029.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001029.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001029.TabIndex = 18
        Me.txtDB001028.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001028.Location = New System.Drawing.Point(476, 120)
        Me.txtDB001028.Name = "txtDB001028"
        Me.txtDB001028.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001028.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001028.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001028.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001028.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001028.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001028.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001028.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001028.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB001028.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001028.Properties.MaxLength = 11
        Me.txtDB001028.Properties.NullText = "0"
        Me.txtDB001028.Properties.NullValuePrompt = "0"
        Me.txtDB001028.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001028.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001028.TabIndex = 16
        Me.txtDB001027.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001027.Location = New System.Drawing.Point(315, 120)
        Me.txtDB001027.Name = "txtDB001027"
        Me.txtDB001027.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001027.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001027.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001027.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001027.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001027.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001027.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001027.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001027.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB001027.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001027.Properties.MaxLength = 11
        Me.txtDB001027.Properties.NullText = "0"
        Me.txtDB001027.Properties.NullValuePrompt = "0"
        Me.txtDB001027.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001027.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001027.TabIndex = 14
        Me.txtDB001026.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001026.Location = New System.Drawing.Point(157, 120)
        Me.txtDB001026.Name = "txtDB001026"
        Me.txtDB001026.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001026.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001026.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001026.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001026.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001026.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001026.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001026.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001026.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB001026.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001026.Properties.MaxLength = 11
        Me.txtDB001026.Properties.NullText = "0"
        Me.txtDB001026.Properties.NullValuePrompt = "0"
        Me.txtDB001026.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001026.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001026.TabIndex = 12
        Me.txtDB001025.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001025.Location = New System.Drawing.Point(8, 120)
        Me.txtDB001025.Name = "txtDB001025"
        Me.txtDB001025.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001025.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001025.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001025.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001025.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001025.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001025.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001025.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001025.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB001025.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001025.Properties.MaxLength = 11
        Me.txtDB001025.Properties.NullText = "0"
        Me.txtDB001025.Properties.NullValuePrompt = "0"
        Me.txtDB001025.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001025.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001025.TabIndex = 10
        Me.txtDB001024.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001024.Location = New System.Drawing.Point(476, 60)
        Me.txtDB001024.Name = "txtDB001024"
        Me.txtDB001024.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001024.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001024.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001024.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001024.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001024.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001024.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001024.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001024.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB001024.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001024.Properties.MaxLength = 11
        Me.txtDB001024.Properties.NullText = "0"
        Me.txtDB001024.Properties.NullValuePrompt = "0"
        Me.txtDB001024.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001024.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001024.TabIndex = 7
        Me.txtDB001023.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001023.Location = New System.Drawing.Point(315, 60)
        Me.txtDB001023.Name = "txtDB001023"
        Me.txtDB001023.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001023.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001023.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001023.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001023.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001023.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001023.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001023.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001023.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB001023.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001023.Properties.MaxLength = 11
        Me.txtDB001023.Properties.NullText = "0"
        Me.txtDB001023.Properties.NullValuePrompt = "0"
        Me.txtDB001023.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001023.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001023.TabIndex = 5
        Me.txtDB001022.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001022.Location = New System.Drawing.Point(157, 60)
        Me.txtDB001022.Name = "txtDB001022"
        Me.txtDB001022.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001022.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001022.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001022.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001022.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001022.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001022.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001022.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001022.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        CType(Me.txtDB001022.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001022.Properties.MaxLength = 11
        Me.txtDB001022.Properties.NullText = "0"
        Me.txtDB001022.Properties.NullValuePrompt = "0"
        Me.txtDB001022.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001022.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001022.TabIndex = 3
        Me.txtDB001021.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001021.Location = New System.Drawing.Point(5, 60)
        Me.txtDB001021.Name = "txtDB001021"
        Me.txtDB001021.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001021.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001021.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001021.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001021.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001021.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
    End Sub
End Class
