Partial Class frmCU
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart41()
        Me.txtLB001112.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtLB001112.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001112.Properties.MaxLength = 16
        Me.txtLB001112.Size = New System.Drawing.Size(60, 20)
        Me.txtLB001112.TabIndex = 21
        '
        'txtLB001111
        '
        Me.txtLB001111.Location = New System.Drawing.Point(587, 80)
        Me.txtLB001111.Name = "txtLB001111"
        Me.txtLB001111.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLB001111.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtLB001111.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001111.Properties.MaxLength = 16
        Me.txtLB001111.Size = New System.Drawing.Size(60, 20)
        Me.txtLB001111.TabIndex = 19
        '
        'txtLB001110
        '
        Me.txtLB001110.Location = New System.Drawing.Point(181, 80)
        Me.txtLB001110.Name = "txtLB001110"
        Me.txtLB001110.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001110.Properties.MaxLength = 16
        Me.txtLB001110.Size = New System.Drawing.Size(393, 20)
        Me.txtLB001110.TabIndex = 17
        '
        'txtLB001109
        '
        Me.txtLB001109.Location = New System.Drawing.Point(7, 80)
        Me.txtLB001109.Name = "txtLB001109"
        Me.txtLB001109.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001109.Properties.MaxLength = 16
        Me.txtLB001109.Size = New System.Drawing.Size(152, 20)
        Me.txtLB001109.TabIndex = 15
        '
        'txtLB001108
        '
        Me.txtLB001108.Location = New System.Drawing.Point(765, 42)
        Me.txtLB001108.Name = "txtLB001108"
        Me.txtLB001108.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLB001108.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtLB001108.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001108.Properties.MaxLength = 4
        Me.txtLB001108.Size = New System.Drawing.Size(55, 20)
        Me.txtLB001108.TabIndex = 13
        '
        'txtLB001107
        '
        Me.txtLB001107.Location = New System.Drawing.Point(607, 41)
        Me.txtLB001107.Name = "txtLB001107"
        Me.txtLB001107.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLB001107.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtLB001107.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001107.Properties.MaxLength = 2
        Me.txtLB001107.Size = New System.Drawing.Size(35, 20)
        Me.txtLB001107.TabIndex = 11
        '
        'txtLB001106
        '
        Me.txtLB001106.Location = New System.Drawing.Point(85, 42)
        Me.txtLB001106.Name = "txtLB001106"
        Me.txtLB001106.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001106.Properties.MaxLength = 16
        Me.txtLB001106.Size = New System.Drawing.Size(400, 20)
        Me.txtLB001106.TabIndex = 9
        '
        'cmbLB001104
        '
        Me.cmbLB001104.Location = New System.Drawing.Point(601, 15)
        Me.cmbLB001104.Name = "cmbLB001104"
        Me.cmbLB001104.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbLB001104.Size = New System.Drawing.Size(67, 20)
        Me.cmbLB001104.TabIndex = 5
        '
        'chkLB001103
        '
        Me.chkLB001103.Location = New System.Drawing.Point(357, 15)
        Me.chkLB001103.Name = "chkLB001103"
        Me.chkLB001103.Properties.Caption = "103 - Unità immobiliare parziale"
        Me.chkLB001103.Size = New System.Drawing.Size(175, 20)
        Me.chkLB001103.TabIndex = 3
        '
        'txtLB001101
        '
        Me.txtLB001101.EditValue = "0"
        Me.txtLB001101.Location = New System.Drawing.Point(145, 15)
        Me.txtLB001101.Name = "txtLB001101"
        Me.txtLB001101.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLB001101.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtLB001101.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001101.Properties.MaxLength = 99
        Me.txtLB001101.Properties.NullText = "0"
        Me.txtLB001101.Properties.NullValuePrompt = "0"
        Me.txtLB001101.Properties.UseMaskAsDisplayFormat = True
        Me.txtLB001101.Size = New System.Drawing.Size(38, 20)
        Me.txtLB001101.TabIndex = 1
        '
        'txtLB001105
        '
        Me.txtLB001105.EditValue = "0"
        Me.txtLB001105.Location = New System.Drawing.Point(839, 15)
        Me.txtLB001105.Name = "txtLB001105"
        Me.txtLB001105.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLB001105.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtLB001105.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001105.Properties.MaxLength = 6
        Me.txtLB001105.Properties.NullText = "0"
        Me.txtLB001105.Properties.NullValuePrompt = "0"
        Me.txtLB001105.Properties.UseMaskAsDisplayFormat = True
        Me.txtLB001105.Size = New System.Drawing.Size(32, 20)
        Me.txtLB001105.TabIndex = 7
        '
        'chkLB001102
        '
        Me.chkLB001102.Location = New System.Drawing.Point(189, 15)
        Me.chkLB001102.Name = "chkLB001102"
        Me.chkLB001102.Properties.Caption = "102 - Unità immobiliare intera"
        Me.chkLB001102.Size = New System.Drawing.Size(162, 20)
        Me.chkLB001102.TabIndex = 2
        '
        'Label716
        '
        Me.Label716.AutoSize = True
        Me.Label716.Location = New System.Drawing.Point(538, 18)
        Me.Label716.Name = "Label716"
        Me.Label716.Size = New System.Drawing.Size(57, 13)
        Me.Label716.TabIndex = 4
        Me.Label716.Text = "104- Anno"
        '
        'Label717
        '
        Me.Label717.AutoSize = True
        Me.Label717.BackColor = System.Drawing.Color.Transparent
        Me.Label717.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label717.Location = New System.Drawing.Point(300, 110)
        Me.Label717.Name = "Label717"
        Me.Label717.Size = New System.Drawing.Size(113, 13)
        Me.Label717.TabIndex = 36
        Me.Label717.Text = "120 - Ritenuta operata"
        '
        'Label718
        '
        Me.Label718.AutoSize = True
        Me.Label718.BackColor = System.Drawing.Color.Transparent
        Me.Label718.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label718.Location = New System.Drawing.Point(6, 109)
        Me.Label718.Name = "Label718"
        Me.Label718.Size = New System.Drawing.Size(129, 13)
        Me.Label718.TabIndex = 34
        Me.Label718.Text = "119 - Importo corrispettivo"
        Me.Label718.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label719
        '
        Me.Label719.AutoSize = True
        Me.Label719.Location = New System.Drawing.Point(730, 64)
        Me.Label719.Name = "Label719"
        Me.Label719.Size = New System.Drawing.Size(71, 13)
        Me.Label719.TabIndex = 22
        Me.Label719.Text = "113 - Interno"
        '
        'Label720
        '
        Me.Label720.AutoSize = True
        Me.Label720.Location = New System.Drawing.Point(660, 64)
        Me.Label720.Name = "Label720"
        Me.Label720.Size = New System.Drawing.Size(60, 13)
        Me.Label720.TabIndex = 20
        Me.Label720.Text = "112 - Scala"
        '
        'Label721
        '
        Me.Label721.AutoSize = True
        Me.Label721.Location = New System.Drawing.Point(584, 64)
        Me.Label721.Name = "Label721"
        Me.Label721.Size = New System.Drawing.Size(75, 13)
        Me.Label721.TabIndex = 18
        Me.Label721.Text = "111 - N. civico"
        '
        'Label722
        '
        Me.Label722.AutoSize = True
        Me.Label722.Location = New System.Drawing.Point(178, 64)
        Me.Label722.Name = "Label722"
        Me.Label722.Size = New System.Drawing.Size(75, 13)
        Me.Label722.TabIndex = 16
        Me.Label722.Text = "110 - Indirizzo"
        '
        'Label723
        '
        Me.Label723.AutoSize = True
        Me.Label723.Location = New System.Drawing.Point(5, 64)
        Me.Label723.Name = "Label723"
        Me.Label723.Size = New System.Drawing.Size(166, 13)
        Me.Label723.TabIndex = 14
        Me.Label723.Text = "109 - Tipologia (via, piazza, ecc.)"
        '
        'Label724
        '
        Me.Label724.AutoSize = True
        Me.Label724.Location = New System.Drawing.Point(650, 45)
        Me.Label724.Name = "Label724"
        Me.Label724.Size = New System.Drawing.Size(109, 13)
        Me.Label724.TabIndex = 12
        Me.Label724.Text = "108 - Codice Comune"
        '
        'Label725
        '
        Me.Label725.AutoSize = True
        Me.Label725.Location = New System.Drawing.Point(491, 45)
        Me.Label725.Name = "Label725"
        Me.Label725.Size = New System.Drawing.Size(110, 13)
        Me.Label725.TabIndex = 10
        Me.Label725.Text = "107 - Provincia (sigla)"
        '
        'Label726
        '
        Me.Label726.AutoSize = True
        Me.Label726.Location = New System.Drawing.Point(5, 45)
        Me.Label726.Name = "Label726"
        Me.Label726.Size = New System.Drawing.Size(74, 13)
        Me.Label726.TabIndex = 8
        Me.Label726.Text = "106 - Comune"
        '
        'Label727
        '
        Me.Label727.BackColor = System.Drawing.Color.Transparent
        Me.Label727.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label727.Location = New System.Drawing.Point(674, 20)
        Me.Label727.Name = "Label727"
        Me.Label727.Size = New System.Drawing.Size(159, 12)
        Me.Label727.TabIndex = 6
        Me.Label727.Text = "105 - Durata del contratto anno rif."
        Me.Label727.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label728
        '
        Me.Label728.AutoSize = True
        Me.Label728.BackColor = System.Drawing.Color.Transparent
        Me.Label728.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label728.Location = New System.Drawing.Point(5, 18)
        Me.Label728.Name = "Label728"
        Me.Label728.Size = New System.Drawing.Size(134, 13)
        Me.Label728.TabIndex = 0
        Me.Label728.Text = "101 - N. contratti locazione"
        Me.Label728.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'GroupControl61
        '
        Me.GroupControl61.Controls.Add(Me.cmdEliminaModuloL)
        Me.GroupControl61.Controls.Add(Me.cmdNuovoModuloL)
        Me.GroupControl61.Controls.Add(Me.udNModuliL)
        Me.GroupControl61.Location = New System.Drawing.Point(3, 3)
        Me.GroupControl61.Name = "GroupControl61"
        Me.GroupControl61.Size = New System.Drawing.Size(321, 55)
        Me.GroupControl61.TabIndex = 0
        Me.GroupControl61.Text = "Numero Modulo"
        '
        'cmdEliminaModuloL
        '
        Me.cmdEliminaModuloL.Location = New System.Drawing.Point(197, 26)
        Me.cmdEliminaModuloL.Name = "cmdEliminaModuloL"
        Me.cmdEliminaModuloL.Size = New System.Drawing.Size(114, 21)
        Me.cmdEliminaModuloL.TabIndex = 2
        Me.cmdEliminaModuloL.Text = "Elimina modulo"
        '
        'cmdNuovoModuloL
        '
        Me.cmdNuovoModuloL.Location = New System.Drawing.Point(77, 26)
        Me.cmdNuovoModuloL.Name = "cmdNuovoModuloL"
        Me.cmdNuovoModuloL.Size = New System.Drawing.Size(114, 21)
        Me.cmdNuovoModuloL.TabIndex = 1
        Me.cmdNuovoModuloL.Text = "Aggiungi modulo"
        '
        'udNModuliL
        '
        Me.udNModuliL.Location = New System.Drawing.Point(7, 26)
        Me.udNModuliL.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.udNModuliL.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.udNModuliL.Name = "udNModuliL"
        Me.udNModuliL.Size = New System.Drawing.Size(64, 21)
        Me.udNModuliL.TabIndex = 0
        Me.udNModuliL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.udNModuliL.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'GroupControl55
        '
        Me.GroupControl55.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl55.Controls.Add(Me.txtLB001022)
        Me.GroupControl55.Controls.Add(Me.Label916)
        Me.GroupControl55.Controls.Add(Me.chkLB001021)
        Me.GroupControl55.Controls.Add(Me.txtLB001020)
        Me.GroupControl55.Controls.Add(Me.txtLB001019)
        Me.GroupControl55.Controls.Add(Me.txtLB001013)
        Me.GroupControl55.Controls.Add(Me.txtLB001012)
        Me.GroupControl55.Controls.Add(Me.txtLB001011)
        Me.GroupControl55.Controls.Add(Me.txtLB001010)
        Me.GroupControl55.Controls.Add(Me.txtLB001009)
        Me.GroupControl55.Controls.Add(Me.txtLB001008)
        Me.GroupControl55.Controls.Add(Me.txtLB001007)
        Me.GroupControl55.Controls.Add(Me.txtLB001006)
        Me.GroupControl55.Controls.Add(Me.cmbLB001004)
        Me.GroupControl55.Controls.Add(Me.chkLB001003)
        Me.GroupControl55.Controls.Add(Me.txtLB001001)
        Me.GroupControl55.Controls.Add(Me.txtLB001005)
        Me.GroupControl55.Controls.Add(Me.chkLB001002)
        Me.GroupControl55.Controls.Add(Me.Label678)
        Me.GroupControl55.Controls.Add(Me.Label714)
        Me.GroupControl55.Controls.Add(Me.Label713)
        Me.GroupControl55.Controls.Add(Me.Label712)
        Me.GroupControl55.Controls.Add(Me.Label711)
        Me.GroupControl55.Controls.Add(Me.Label710)
        Me.GroupControl55.Controls.Add(Me.Label709)
        Me.GroupControl55.Controls.Add(Me.Label708)
        Me.GroupControl55.Controls.Add(Me.Label707)
        Me.GroupControl55.Controls.Add(Me.Label706)
        Me.GroupControl55.Controls.Add(Me.Label705)
        Me.GroupControl55.Controls.Add(Me.Label704)
        Me.GroupControl55.Controls.Add(Me.Label703)
        Me.GroupControl55.GroupStyle = DevExpress.Utils.GroupStyle.Title
        Me.GroupControl55.Location = New System.Drawing.Point(3, 59)
        Me.GroupControl55.Name = "GroupControl55"
        Me.GroupControl55.Size = New System.Drawing.Size(1238, 132)
        Me.GroupControl55.TabIndex = 1
        '
        'txtLB001022
        '
        Me.txtLB001022.Location = New System.Drawing.Point(857, 105)
        Me.txtLB001022.Name = "txtLB001022"
        Me.txtLB001022.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001022.Properties.MaxLength = 18
        Me.txtLB001022.Size = New System.Drawing.Size(152, 20)
        Me.txtLB001022.TabIndex = 42
        '
        'Label916
        '
        Me.Label916.AutoSize = True
        Me.Label916.Location = New System.Drawing.Point(763, 108)
        Me.Label916.Name = "Label916"
        Me.Label916.Size = New System.Drawing.Size(82, 13)
        Me.Label916.TabIndex = 41
        Me.Label916.Text = "22 - Codice CIN"
        '
        'chkLB001021
        '
        Me.chkLB001021.Location = New System.Drawing.Point(580, 106)
        Me.chkLB001021.Name = "chkLB001021"
        Me.chkLB001021.Properties.Caption = "21 - Locatore non proprietario"
        Me.chkLB001021.Size = New System.Drawing.Size(240, 20)
        Me.chkLB001021.TabIndex = 0
        '
        'txtLB001020
        '
        Me.txtLB001020.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtLB001020.Location = New System.Drawing.Point(414, 105)
        Me.txtLB001020.Name = "txtLB001020"
        Me.txtLB001020.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLB001020.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtLB001020.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001020.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtLB001020.Properties.MaskSettings.Set("mask", "n")
        Me.txtLB001020.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtLB001020.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtLB001020.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtLB001020.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtLB001020.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtLB001020.Properties.MaxLength = 11
        Me.txtLB001020.Properties.NullText = "0"
        Me.txtLB001020.Properties.NullValuePrompt = "0"
        Me.txtLB001020.Properties.UseMaskAsDisplayFormat = True
        Me.txtLB001020.Size = New System.Drawing.Size(140, 20)
        Me.txtLB001020.TabIndex = 38
        '
        'txtLB001019
        '
        Me.txtLB001019.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtLB001019.Location = New System.Drawing.Point(143, 105)
        Me.txtLB001019.Name = "txtLB001019"
        Me.txtLB001019.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLB001019.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtLB001019.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001019.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtLB001019.Properties.MaskSettings.Set("mask", "n")
        Me.txtLB001019.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtLB001019.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtLB001019.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtLB001019.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtLB001019.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtLB001019.Properties.MaxLength = 11
        Me.txtLB001019.Properties.NullText = "0"
        Me.txtLB001019.Properties.NullValuePrompt = "0"
        Me.txtLB001019.Properties.UseMaskAsDisplayFormat = True
        Me.txtLB001019.Size = New System.Drawing.Size(140, 20)
        Me.txtLB001019.TabIndex = 36
        '
        'txtLB001013
        '
        Me.txtLB001013.Location = New System.Drawing.Point(733, 79)
        Me.txtLB001013.Name = "txtLB001013"
        Me.txtLB001013.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLB001013.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtLB001013.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001013.Properties.MaxLength = 16
        Me.txtLB001013.Size = New System.Drawing.Size(60, 20)
        Me.txtLB001013.TabIndex = 24
        '
        'txtLB001012
        '
        Me.txtLB001012.Location = New System.Drawing.Point(656, 79)
        Me.txtLB001012.Name = "txtLB001012"
        Me.txtLB001012.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLB001012.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtLB001012.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001012.Properties.MaxLength = 16
        Me.txtLB001012.Size = New System.Drawing.Size(60, 20)
        Me.txtLB001012.TabIndex = 22
        '
        'txtLB001011
        '
        Me.txtLB001011.Location = New System.Drawing.Point(587, 79)
        Me.txtLB001011.Name = "txtLB001011"
        Me.txtLB001011.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLB001011.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtLB001011.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001011.Properties.MaxLength = 16
        Me.txtLB001011.Size = New System.Drawing.Size(60, 20)
        Me.txtLB001011.TabIndex = 20
        '
        'txtLB001010
        '
        Me.txtLB001010.Location = New System.Drawing.Point(181, 79)
        Me.txtLB001010.Name = "txtLB001010"
        Me.txtLB001010.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001010.Properties.MaxLength = 16
        Me.txtLB001010.Size = New System.Drawing.Size(393, 20)
        Me.txtLB001010.TabIndex = 18
        '
        'txtLB001009
        '
        Me.txtLB001009.Location = New System.Drawing.Point(7, 79)
        Me.txtLB001009.Name = "txtLB001009"
        Me.txtLB001009.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001009.Properties.MaxLength = 16
        Me.txtLB001009.Size = New System.Drawing.Size(152, 20)
        Me.txtLB001009.TabIndex = 16
        '
        'txtLB001008
        '
        Me.txtLB001008.Location = New System.Drawing.Point(765, 41)
        Me.txtLB001008.Name = "txtLB001008"
        Me.txtLB001008.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLB001008.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtLB001008.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001008.Properties.MaxLength = 4
        Me.txtLB001008.Size = New System.Drawing.Size(55, 20)
        Me.txtLB001008.TabIndex = 14
        '
        'txtLB001007
        '
        Me.txtLB001007.Location = New System.Drawing.Point(613, 41)
        Me.txtLB001007.Name = "txtLB001007"
        Me.txtLB001007.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLB001007.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtLB001007.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001007.Properties.MaxLength = 2
        Me.txtLB001007.Size = New System.Drawing.Size(35, 20)
        Me.txtLB001007.TabIndex = 12
        '
        'txtLB001006
        '
        Me.txtLB001006.Location = New System.Drawing.Point(73, 41)
        Me.txtLB001006.Name = "txtLB001006"
        Me.txtLB001006.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001006.Properties.MaxLength = 16
        Me.txtLB001006.Size = New System.Drawing.Size(430, 20)
        Me.txtLB001006.TabIndex = 10
        '
        'cmbLB001004
        '
        Me.cmbLB001004.Location = New System.Drawing.Point(580, 14)
        Me.cmbLB001004.Name = "cmbLB001004"
        Me.cmbLB001004.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbLB001004.Size = New System.Drawing.Size(67, 20)
        Me.cmbLB001004.TabIndex = 6
        '
        'chkLB001003
        '
        Me.chkLB001003.Location = New System.Drawing.Point(358, 14)
        Me.chkLB001003.Name = "chkLB001003"
        Me.chkLB001003.Properties.Caption = "3 - Unità immobiliare parziale"
        Me.chkLB001003.Size = New System.Drawing.Size(162, 20)
        Me.chkLB001003.TabIndex = 4
        '
        'txtLB001001
        '
        Me.txtLB001001.EditValue = "0"
        Me.txtLB001001.Location = New System.Drawing.Point(133, 14)
        Me.txtLB001001.Name = "txtLB001001"
        Me.txtLB001001.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLB001001.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtLB001001.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001001.Properties.MaxLength = 99
        Me.txtLB001001.Properties.NullText = "0"
        Me.txtLB001001.Properties.NullValuePrompt = "0"
        Me.txtLB001001.Properties.UseMaskAsDisplayFormat = True
        Me.txtLB001001.Size = New System.Drawing.Size(50, 20)
        Me.txtLB001001.TabIndex = 1
        '
        'txtLB001005
        '
        Me.txtLB001005.EditValue = "0"
        Me.txtLB001005.Location = New System.Drawing.Point(818, 14)
        Me.txtLB001005.Name = "txtLB001005"
        Me.txtLB001005.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLB001005.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtLB001005.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001005.Properties.MaxLength = 6
        Me.txtLB001005.Properties.NullText = "0"
        Me.txtLB001005.Properties.NullValuePrompt = "0"
        Me.txtLB001005.Properties.UseMaskAsDisplayFormat = True
        Me.txtLB001005.Size = New System.Drawing.Size(32, 20)
        Me.txtLB001005.TabIndex = 8
        '
        'chkLB001002
        '
        Me.chkLB001002.Location = New System.Drawing.Point(190, 14)
        Me.chkLB001002.Name = "chkLB001002"
        Me.chkLB001002.Properties.Caption = "2 - Unità immobiliare intera"
        Me.chkLB001002.Size = New System.Drawing.Size(162, 20)
        Me.chkLB001002.TabIndex = 2
        '
        'Label678
        '
        Me.Label678.AutoSize = True
        Me.Label678.Location = New System.Drawing.Point(529, 17)
        Me.Label678.Name = "Label678"
        Me.Label678.Size = New System.Drawing.Size(45, 13)
        Me.Label678.TabIndex = 5
        Me.Label678.Text = "4- Anno"
        '
        'Label714
        '
        Me.Label714.AutoSize = True
        Me.Label714.BackColor = System.Drawing.Color.Transparent
        Me.Label714.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label714.Location = New System.Drawing.Point(301, 109)
        Me.Label714.Name = "Label714"
        Me.Label714.Size = New System.Drawing.Size(107, 13)
        Me.Label714.TabIndex = 37
        Me.Label714.Text = "20 - Ritenuta operata"
        '
        'Label713
        '
        Me.Label713.AutoSize = True
        Me.Label713.BackColor = System.Drawing.Color.Transparent
        Me.Label713.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label713.Location = New System.Drawing.Point(7, 108)
        Me.Label713.Name = "Label713"
        Me.Label713.Size = New System.Drawing.Size(123, 13)
        Me.Label713.TabIndex = 35
        Me.Label713.Text = "19 - Importo corrispettivo"
        Me.Label713.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label712
        '
        Me.Label712.AutoSize = True
        Me.Label712.Location = New System.Drawing.Point(730, 63)
        Me.Label712.Name = "Label712"
        Me.Label712.Size = New System.Drawing.Size(65, 13)
        Me.Label712.TabIndex = 23
        Me.Label712.Text = "13 - Interno"
        '
        'Label711
        '
        Me.Label711.AutoSize = True
        Me.Label711.Location = New System.Drawing.Point(660, 63)
        Me.Label711.Name = "Label711"
        Me.Label711.Size = New System.Drawing.Size(54, 13)
        Me.Label711.TabIndex = 21
        Me.Label711.Text = "12 - Scala"
        '
        'Label710
        '
        Me.Label710.AutoSize = True
        Me.Label710.Location = New System.Drawing.Point(584, 63)
        Me.Label710.Name = "Label710"
        Me.Label710.Size = New System.Drawing.Size(69, 13)
        Me.Label710.TabIndex = 19
        Me.Label710.Text = "11 - N. civico"
        '
        'Label709
        '
        Me.Label709.AutoSize = True
        Me.Label709.Location = New System.Drawing.Point(178, 63)
        Me.Label709.Name = "Label709"
        Me.Label709.Size = New System.Drawing.Size(69, 13)
        Me.Label709.TabIndex = 17
        Me.Label709.Text = "10 - Indirizzo"
        '
        'Label708
        '
        Me.Label708.AutoSize = True
        Me.Label708.Location = New System.Drawing.Point(5, 63)
        Me.Label708.Name = "Label708"
        Me.Label708.Size = New System.Drawing.Size(154, 13)
        Me.Label708.TabIndex = 15
        Me.Label708.Text = "9 - Tipologia (via, piazza, ecc.)"
        '
        'Label707
        '
        Me.Label707.AutoSize = True
        Me.Label707.Location = New System.Drawing.Point(662, 44)
        Me.Label707.Name = "Label707"
        Me.Label707.Size = New System.Drawing.Size(97, 13)
        Me.Label707.TabIndex = 13
        Me.Label707.Text = "8 - Codice Comune"
        '
        'Label706
        '
        Me.Label706.AutoSize = True
        Me.Label706.Location = New System.Drawing.Point(509, 44)
        Me.Label706.Name = "Label706"
        Me.Label706.Size = New System.Drawing.Size(98, 13)
        Me.Label706.TabIndex = 11
        Me.Label706.Text = "7 - Provincia (sigla)"
        '
        'Label705
        '
        Me.Label705.AutoSize = True
        Me.Label705.Location = New System.Drawing.Point(5, 44)
        Me.Label705.Name = "Label705"
        Me.Label705.Size = New System.Drawing.Size(62, 13)
        Me.Label705.TabIndex = 9
        Me.Label705.Text = "6 - Comune"
        '
        'Label704
        '
        Me.Label704.BackColor = System.Drawing.Color.Transparent
        Me.Label704.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label704.Location = New System.Drawing.Point(653, 19)
        Me.Label704.Name = "Label704"
        Me.Label704.Size = New System.Drawing.Size(159, 12)
        Me.Label704.TabIndex = 7
        Me.Label704.Text = "5 - Durata del contratto anno rif."
        Me.Label704.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label703
        '
        Me.Label703.AutoSize = True
        Me.Label703.BackColor = System.Drawing.Color.Transparent
        Me.Label703.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label703.Location = New System.Drawing.Point(5, 17)
        Me.Label703.Name = "Label703"
        Me.Label703.Size = New System.Drawing.Size(122, 13)
        Me.Label703.TabIndex = 0
        Me.Label703.Text = "1 - N. contratti locazione"
        Me.Label703.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiTabPageL2
        '
        Me.UiTabPageL2.Controls.Add(Me.GroupControl64)
        Me.UiTabPageL2.Controls.Add(Me.GroupControl63)
        Me.UiTabPageL2.Name = "UiTabPageL2"
        Me.UiTabPageL2.Size = New System.Drawing.Size(1244, 567)
        Me.UiTabPageL2.Text = "Pagina 2"
        '
        'GroupControl63
        '
        Me.GroupControl63.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl63.Controls.Add(Me.txtLB001322)
        Me.GroupControl63.Controls.Add(Me.Label918)
        Me.GroupControl63.Controls.Add(Me.chkLB001321)
        Me.GroupControl63.Controls.Add(Me.txtLB001320)
        Me.GroupControl63.Controls.Add(Me.txtLB001319)
        Me.GroupControl63.Controls.Add(Me.txtLB001313)
        Me.GroupControl63.Controls.Add(Me.txtLB001312)
        Me.GroupControl63.Controls.Add(Me.txtLB001311)
        Me.GroupControl63.Controls.Add(Me.txtLB001310)
        Me.GroupControl63.Controls.Add(Me.txtLB001309)
        Me.GroupControl63.Controls.Add(Me.txtLB001308)
        Me.GroupControl63.Controls.Add(Me.txtLB001307)
        Me.GroupControl63.Controls.Add(Me.txtLB001306)
        Me.GroupControl63.Controls.Add(Me.cmbLB001304)
        Me.GroupControl63.Controls.Add(Me.chkLB001303)
        Me.GroupControl63.Controls.Add(Me.txtLB001301)
        Me.GroupControl63.Controls.Add(Me.txtLB001305)
        Me.GroupControl63.Controls.Add(Me.chkLB001302)
        Me.GroupControl63.Controls.Add(Me.Label752)
        Me.GroupControl63.Controls.Add(Me.Label753)
        Me.GroupControl63.Controls.Add(Me.Label754)
        Me.GroupControl63.Controls.Add(Me.Label755)
        Me.GroupControl63.Controls.Add(Me.Label756)
        Me.GroupControl63.Controls.Add(Me.Label757)
        Me.GroupControl63.Controls.Add(Me.Label758)
        Me.GroupControl63.Controls.Add(Me.Label759)
        Me.GroupControl63.Controls.Add(Me.Label760)
        Me.GroupControl63.Controls.Add(Me.Label761)
        Me.GroupControl63.Controls.Add(Me.Label762)
        Me.GroupControl63.Controls.Add(Me.Label770)
        Me.GroupControl63.Controls.Add(Me.Label771)
        Me.GroupControl63.GroupStyle = DevExpress.Utils.GroupStyle.Title
        Me.GroupControl63.Location = New System.Drawing.Point(3, 3)
        Me.GroupControl63.Name = "GroupControl63"
        Me.GroupControl63.Size = New System.Drawing.Size(1238, 133)
        Me.GroupControl63.TabIndex = 15
        '
        'txtLB001322
        '
        Me.txtLB001322.Location = New System.Drawing.Point(859, 106)
        Me.txtLB001322.Name = "txtLB001322"
        Me.txtLB001322.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001322.Properties.MaxLength = 18
        Me.txtLB001322.Size = New System.Drawing.Size(152, 20)
        Me.txtLB001322.TabIndex = 69
        '
        'Label918
        '
        Me.Label918.AutoSize = True
        Me.Label918.Location = New System.Drawing.Point(765, 109)
        Me.Label918.Name = "Label918"
        Me.Label918.Size = New System.Drawing.Size(88, 13)
        Me.Label918.TabIndex = 68
        Me.Label918.Text = "322 - Codice CIN"
        '
        'chkLB001321
        '
        Me.chkLB001321.Location = New System.Drawing.Point(580, 106)
        Me.chkLB001321.Name = "chkLB001321"
        Me.chkLB001321.Properties.Caption = "321 - Locatore non proprietario"
        Me.chkLB001321.Size = New System.Drawing.Size(240, 20)
        Me.chkLB001321.TabIndex = 67
        '
        'txtLB001320
        '
        Me.txtLB001320.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtLB001320.Location = New System.Drawing.Point(414, 106)
        Me.txtLB001320.Name = "txtLB001320"
        Me.txtLB001320.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLB001320.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtLB001320.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001320.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtLB001320.Properties.MaskSettings.Set("mask", "n")
        Me.txtLB001320.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtLB001320.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtLB001320.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtLB001320.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtLB001320.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtLB001320.Properties.MaxLength = 11
        Me.txtLB001320.Properties.NullText = "0"
        Me.txtLB001320.Properties.NullValuePrompt = "0"
        Me.txtLB001320.Properties.UseMaskAsDisplayFormat = True
        Me.txtLB001320.Size = New System.Drawing.Size(140, 20)
        Me.txtLB001320.TabIndex = 66
        '
        'txtLB001319
        '
        Me.txtLB001319.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtLB001319.Location = New System.Drawing.Point(143, 106)
        Me.txtLB001319.Name = "txtLB001319"
        Me.txtLB001319.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLB001319.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtLB001319.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001319.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtLB001319.Properties.MaskSettings.Set("mask", "n")
        Me.txtLB001319.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtLB001319.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtLB001319.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtLB001319.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtLB001319.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtLB001319.Properties.MaxLength = 11
        Me.txtLB001319.Properties.NullText = "0"
        Me.txtLB001319.Properties.NullValuePrompt = "0"
        Me.txtLB001319.Properties.UseMaskAsDisplayFormat = True
        Me.txtLB001319.Size = New System.Drawing.Size(140, 20)
        Me.txtLB001319.TabIndex = 65
        '
        'txtLB001313
        '
        Me.txtLB001313.Location = New System.Drawing.Point(733, 80)
        Me.txtLB001313.Name = "txtLB001313"
        Me.txtLB001313.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLB001313.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtLB001313.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001313.Properties.MaxLength = 16
        Me.txtLB001313.Size = New System.Drawing.Size(60, 20)
        Me.txtLB001313.TabIndex = 58
        '
        'txtLB001312
        '
        Me.txtLB001312.Location = New System.Drawing.Point(656, 80)
        Me.txtLB001312.Name = "txtLB001312"
        Me.txtLB001312.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLB001312.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtLB001312.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001312.Properties.MaxLength = 16
        Me.txtLB001312.Size = New System.Drawing.Size(60, 20)
        Me.txtLB001312.TabIndex = 57
        '
        'txtLB001311
        '
        Me.txtLB001311.Location = New System.Drawing.Point(587, 80)
        Me.txtLB001311.Name = "txtLB001311"
        Me.txtLB001311.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLB001311.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtLB001311.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001311.Properties.MaxLength = 16
        Me.txtLB001311.Size = New System.Drawing.Size(60, 20)
        Me.txtLB001311.TabIndex = 56
        '
        'txtLB001310
        '
        Me.txtLB001310.Location = New System.Drawing.Point(181, 80)
        Me.txtLB001310.Name = "txtLB001310"
        Me.txtLB001310.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001310.Properties.MaxLength = 16
        Me.txtLB001310.Size = New System.Drawing.Size(393, 20)
        Me.txtLB001310.TabIndex = 55
        '
        'txtLB001309
        '
        Me.txtLB001309.Location = New System.Drawing.Point(7, 80)
        Me.txtLB001309.Name = "txtLB001309"
        Me.txtLB001309.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001309.Properties.MaxLength = 16
        Me.txtLB001309.Size = New System.Drawing.Size(152, 20)
        Me.txtLB001309.TabIndex = 54
        '
        'txtLB001308
        '
        Me.txtLB001308.Location = New System.Drawing.Point(765, 42)
        Me.txtLB001308.Name = "txtLB001308"
        Me.txtLB001308.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLB001308.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtLB001308.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001308.Properties.MaxLength = 4
        Me.txtLB001308.Size = New System.Drawing.Size(55, 20)
        Me.txtLB001308.TabIndex = 53
        '
        'txtLB001307
        '
        Me.txtLB001307.Location = New System.Drawing.Point(607, 41)
        Me.txtLB001307.Name = "txtLB001307"
        Me.txtLB001307.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLB001307.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtLB001307.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001307.Properties.MaxLength = 2
        Me.txtLB001307.Size = New System.Drawing.Size(35, 20)
        Me.txtLB001307.TabIndex = 52
        '
        'txtLB001306
        '
        Me.txtLB001306.Location = New System.Drawing.Point(85, 42)
        Me.txtLB001306.Name = "txtLB001306"
        Me.txtLB001306.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001306.Properties.MaxLength = 16
        Me.txtLB001306.Size = New System.Drawing.Size(400, 20)
        Me.txtLB001306.TabIndex = 51
        '
        'cmbLB001304
        '
        Me.cmbLB001304.Location = New System.Drawing.Point(601, 15)
        Me.cmbLB001304.Name = "cmbLB001304"
        Me.cmbLB001304.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbLB001304.Size = New System.Drawing.Size(67, 20)
        Me.cmbLB001304.TabIndex = 25
        '
        'chkLB001303
        '
        Me.chkLB001303.Location = New System.Drawing.Point(357, 15)
        Me.chkLB001303.Name = "chkLB001303"
        Me.chkLB001303.Properties.Caption = "303 - Unità immobiliare parziale"
        Me.chkLB001303.Size = New System.Drawing.Size(175, 20)
        Me.chkLB001303.TabIndex = 50
        '
        'txtLB001301
        '
        Me.txtLB001301.EditValue = "0"
        Me.txtLB001301.Location = New System.Drawing.Point(145, 15)
        Me.txtLB001301.Name = "txtLB001301"
        Me.txtLB001301.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLB001301.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtLB001301.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001301.Properties.MaxLength = 99
        Me.txtLB001301.Properties.NullText = "0"
        Me.txtLB001301.Properties.NullValuePrompt = "0"
        Me.txtLB001301.Properties.UseMaskAsDisplayFormat = True
        Me.txtLB001301.Size = New System.Drawing.Size(38, 20)
        Me.txtLB001301.TabIndex = 49
        '
        'txtLB001305
        '
        Me.txtLB001305.EditValue = "0"
        Me.txtLB001305.Location = New System.Drawing.Point(839, 15)
        Me.txtLB001305.Name = "txtLB001305"
        Me.txtLB001305.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLB001305.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtLB001305.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001305.Properties.MaxLength = 6
        Me.txtLB001305.Properties.NullText = "0"
        Me.txtLB001305.Properties.NullValuePrompt = "0"
        Me.txtLB001305.Properties.UseMaskAsDisplayFormat = True
        Me.txtLB001305.Size = New System.Drawing.Size(32, 20)
        Me.txtLB001305.TabIndex = 23
        '
        'chkLB001302
        '
        Me.chkLB001302.Location = New System.Drawing.Point(189, 15)
        Me.chkLB001302.Name = "chkLB001302"
        Me.chkLB001302.Properties.Caption = "302 - Unità immobiliare intera"
        Me.chkLB001302.Size = New System.Drawing.Size(162, 20)
        Me.chkLB001302.TabIndex = 24
        '
        'Label752
        '
        Me.Label752.AutoSize = True
        Me.Label752.Location = New System.Drawing.Point(538, 18)
        Me.Label752.Name = "Label752"
        Me.Label752.Size = New System.Drawing.Size(57, 13)
        Me.Label752.TabIndex = 33
        Me.Label752.Text = "304- Anno"
        '
        'Label753
        '
        Me.Label753.AutoSize = True
        Me.Label753.BackColor = System.Drawing.Color.Transparent
        Me.Label753.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label753.Location = New System.Drawing.Point(301, 110)
        Me.Label753.Name = "Label753"
        Me.Label753.Size = New System.Drawing.Size(113, 13)
        Me.Label753.TabIndex = 45
        Me.Label753.Text = "320 - Ritenuta operata"
        '
        'Label754
        '
        Me.Label754.AutoSize = True
        Me.Label754.BackColor = System.Drawing.Color.Transparent
        Me.Label754.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label754.Location = New System.Drawing.Point(5, 109)
        Me.Label754.Name = "Label754"
        Me.Label754.Size = New System.Drawing.Size(129, 13)
        Me.Label754.TabIndex = 43
        Me.Label754.Text = "319 - Importo corrispettivo"
        Me.Label754.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label755
        '
        Me.Label755.AutoSize = True
        Me.Label755.Location = New System.Drawing.Point(730, 64)
        Me.Label755.Name = "Label755"
        Me.Label755.Size = New System.Drawing.Size(71, 13)
        Me.Label755.TabIndex = 42
        Me.Label755.Text = "313 - Interno"
        '
        'Label756
        '
        Me.Label756.AutoSize = True
        Me.Label756.Location = New System.Drawing.Point(660, 64)
        Me.Label756.Name = "Label756"
        Me.Label756.Size = New System.Drawing.Size(60, 13)
        Me.Label756.TabIndex = 41
        Me.Label756.Text = "312 - Scala"
        '
        'Label757
        '
        Me.Label757.AutoSize = True
        Me.Label757.Location = New System.Drawing.Point(584, 64)
        Me.Label757.Name = "Label757"
        Me.Label757.Size = New System.Drawing.Size(75, 13)
        Me.Label757.TabIndex = 40
        Me.Label757.Text = "311 - N. civico"
        '
        'Label758
        '
        Me.Label758.AutoSize = True
    End Sub
End Class
