Partial Class frmCU
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart42()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCU))
        Me.Label758.Location = New System.Drawing.Point(178, 64)
        Me.Label758.Name = "Label758"
        Me.Label758.Size = New System.Drawing.Size(75, 13)
        Me.Label758.TabIndex = 39
        Me.Label758.Text = "310 - Indirizzo"
        '
        'Label759
        '
        Me.Label759.AutoSize = True
        Me.Label759.Location = New System.Drawing.Point(5, 64)
        Me.Label759.Name = "Label759"
        Me.Label759.Size = New System.Drawing.Size(166, 13)
        Me.Label759.TabIndex = 38
        Me.Label759.Text = "309 - Tipologia (via, piazza, ecc.)"
        '
        'Label760
        '
        Me.Label760.AutoSize = True
        Me.Label760.Location = New System.Drawing.Point(650, 45)
        Me.Label760.Name = "Label760"
        Me.Label760.Size = New System.Drawing.Size(109, 13)
        Me.Label760.TabIndex = 37
        Me.Label760.Text = "308 - Codice Comune"
        '
        'Label761
        '
        Me.Label761.AutoSize = True
        Me.Label761.Location = New System.Drawing.Point(491, 45)
        Me.Label761.Name = "Label761"
        Me.Label761.Size = New System.Drawing.Size(110, 13)
        Me.Label761.TabIndex = 36
        Me.Label761.Text = "307 - Provincia (sigla)"
        '
        'Label762
        '
        Me.Label762.AutoSize = True
        Me.Label762.Location = New System.Drawing.Point(5, 45)
        Me.Label762.Name = "Label762"
        Me.Label762.Size = New System.Drawing.Size(74, 13)
        Me.Label762.TabIndex = 34
        Me.Label762.Text = "306 - Comune"
        '
        'Label770
        '
        Me.Label770.BackColor = System.Drawing.Color.Transparent
        Me.Label770.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label770.Location = New System.Drawing.Point(674, 20)
        Me.Label770.Name = "Label770"
        Me.Label770.Size = New System.Drawing.Size(159, 12)
        Me.Label770.TabIndex = 35
        Me.Label770.Text = "305 - Durata del contratto anno rif."
        Me.Label770.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label771
        '
        Me.Label771.AutoSize = True
        Me.Label771.BackColor = System.Drawing.Color.Transparent
        Me.Label771.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label771.Location = New System.Drawing.Point(5, 18)
        Me.Label771.Name = "Label771"
        Me.Label771.Size = New System.Drawing.Size(134, 13)
        Me.Label771.TabIndex = 32
        Me.Label771.Text = "301 - N. contratti locazione"
        Me.Label771.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'GroupControl62
        '
        Me.GroupControl62.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl62.Controls.Add(Me.txtLB001222)
        Me.GroupControl62.Controls.Add(Me.Label915)
        Me.GroupControl62.Controls.Add(Me.chkLB001221)
        Me.GroupControl62.Controls.Add(Me.txtLB001220)
        Me.GroupControl62.Controls.Add(Me.txtLB001219)
        Me.GroupControl62.Controls.Add(Me.txtLB001213)
        Me.GroupControl62.Controls.Add(Me.txtLB001212)
        Me.GroupControl62.Controls.Add(Me.txtLB001211)
        Me.GroupControl62.Controls.Add(Me.txtLB001210)
        Me.GroupControl62.Controls.Add(Me.txtLB001209)
        Me.GroupControl62.Controls.Add(Me.txtLB001208)
        Me.GroupControl62.Controls.Add(Me.txtLB001207)
        Me.GroupControl62.Controls.Add(Me.txtLB001206)
        Me.GroupControl62.Controls.Add(Me.cmbLB001204)
        Me.GroupControl62.Controls.Add(Me.chkLB001203)
        Me.GroupControl62.Controls.Add(Me.txtLB001201)
        Me.GroupControl62.Controls.Add(Me.txtLB001205)
        Me.GroupControl62.Controls.Add(Me.chkLB001202)
        Me.GroupControl62.Controls.Add(Me.Label734)
        Me.GroupControl62.Controls.Add(Me.Label735)
        Me.GroupControl62.Controls.Add(Me.Label736)
        Me.GroupControl62.Controls.Add(Me.Label737)
        Me.GroupControl62.Controls.Add(Me.Label738)
        Me.GroupControl62.Controls.Add(Me.Label739)
        Me.GroupControl62.Controls.Add(Me.Label740)
        Me.GroupControl62.Controls.Add(Me.Label741)
        Me.GroupControl62.Controls.Add(Me.Label742)
        Me.GroupControl62.Controls.Add(Me.Label743)
        Me.GroupControl62.Controls.Add(Me.Label744)
        Me.GroupControl62.Controls.Add(Me.Label745)
        Me.GroupControl62.Controls.Add(Me.Label746)
        Me.GroupControl62.GroupStyle = DevExpress.Utils.GroupStyle.Title
        Me.GroupControl62.Location = New System.Drawing.Point(3, 336)
        Me.GroupControl62.Name = "GroupControl62"
        Me.GroupControl62.Size = New System.Drawing.Size(1238, 135)
        Me.GroupControl62.TabIndex = 5
        '
        'txtLB001222
        '
        Me.txtLB001222.Location = New System.Drawing.Point(859, 108)
        Me.txtLB001222.Name = "txtLB001222"
        Me.txtLB001222.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001222.Properties.MaxLength = 18
        Me.txtLB001222.Size = New System.Drawing.Size(152, 20)
        Me.txtLB001222.TabIndex = 40
        '
        'Label915
        '
        Me.Label915.AutoSize = True
        Me.Label915.Location = New System.Drawing.Point(765, 111)
        Me.Label915.Name = "Label915"
        Me.Label915.Size = New System.Drawing.Size(88, 13)
        Me.Label915.TabIndex = 39
        Me.Label915.Text = "222 - Codice CIN"
        '
        'chkLB001221
        '
        Me.chkLB001221.Location = New System.Drawing.Point(580, 107)
        Me.chkLB001221.Name = "chkLB001221"
        Me.chkLB001221.Properties.Caption = "221 - Locatore non proprietario"
        Me.chkLB001221.Size = New System.Drawing.Size(240, 20)
        Me.chkLB001221.TabIndex = 38
        '
        'txtLB001220
        '
        Me.txtLB001220.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtLB001220.Location = New System.Drawing.Point(414, 107)
        Me.txtLB001220.Name = "txtLB001220"
        Me.txtLB001220.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLB001220.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtLB001220.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001220.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtLB001220.Properties.MaskSettings.Set("mask", "n")
        Me.txtLB001220.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtLB001220.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtLB001220.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtLB001220.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Zero)
        Me.txtLB001220.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtLB001220.Properties.MaxLength = 11
        Me.txtLB001220.Properties.NullText = "0"
        Me.txtLB001220.Properties.NullValuePrompt = "0"
        Me.txtLB001220.Properties.UseMaskAsDisplayFormat = True
        Me.txtLB001220.Size = New System.Drawing.Size(140, 20)
        Me.txtLB001220.TabIndex = 37
        '
        'txtLB001219
        '
        Me.txtLB001219.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtLB001219.Location = New System.Drawing.Point(143, 107)
        Me.txtLB001219.Name = "txtLB001219"
        Me.txtLB001219.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLB001219.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtLB001219.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001219.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtLB001219.Properties.MaskSettings.Set("mask", "n")
        Me.txtLB001219.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtLB001219.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtLB001219.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtLB001219.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Zero)
        Me.txtLB001219.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtLB001219.Properties.MaxLength = 11
        Me.txtLB001219.Properties.NullText = "0"
        Me.txtLB001219.Properties.NullValuePrompt = "0"
        Me.txtLB001219.Properties.UseMaskAsDisplayFormat = True
        Me.txtLB001219.Size = New System.Drawing.Size(140, 20)
        Me.txtLB001219.TabIndex = 35
        '
        'txtLB001213
        '
        Me.txtLB001213.Location = New System.Drawing.Point(733, 81)
        Me.txtLB001213.Name = "txtLB001213"
        Me.txtLB001213.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLB001213.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtLB001213.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001213.Properties.MaxLength = 16
        Me.txtLB001213.Size = New System.Drawing.Size(60, 20)
        Me.txtLB001213.TabIndex = 23
        '
        'txtLB001212
        '
        Me.txtLB001212.Location = New System.Drawing.Point(656, 81)
        Me.txtLB001212.Name = "txtLB001212"
        Me.txtLB001212.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLB001212.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtLB001212.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001212.Properties.MaxLength = 16
        Me.txtLB001212.Size = New System.Drawing.Size(60, 20)
        Me.txtLB001212.TabIndex = 20
        '
        'txtLB001211
        '
        Me.txtLB001211.Location = New System.Drawing.Point(587, 81)
        Me.txtLB001211.Name = "txtLB001211"
        Me.txtLB001211.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLB001211.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtLB001211.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001211.Properties.MaxLength = 16
        Me.txtLB001211.Size = New System.Drawing.Size(60, 20)
        Me.txtLB001211.TabIndex = 18
        '
        'txtLB001210
        '
        Me.txtLB001210.Location = New System.Drawing.Point(181, 81)
        Me.txtLB001210.Name = "txtLB001210"
        Me.txtLB001210.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001210.Properties.MaxLength = 16
        Me.txtLB001210.Size = New System.Drawing.Size(393, 20)
        Me.txtLB001210.TabIndex = 16
        '
        'txtLB001209
        '
        Me.txtLB001209.Location = New System.Drawing.Point(7, 81)
        Me.txtLB001209.Name = "txtLB001209"
        Me.txtLB001209.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001209.Properties.MaxLength = 16
        Me.txtLB001209.Size = New System.Drawing.Size(152, 20)
        Me.txtLB001209.TabIndex = 14
        '
        'txtLB001208
        '
        Me.txtLB001208.Location = New System.Drawing.Point(765, 43)
        Me.txtLB001208.Name = "txtLB001208"
        Me.txtLB001208.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLB001208.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtLB001208.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001208.Properties.MaxLength = 4
        Me.txtLB001208.Size = New System.Drawing.Size(55, 20)
        Me.txtLB001208.TabIndex = 11
        '
        'txtLB001207
        '
        Me.txtLB001207.Location = New System.Drawing.Point(607, 42)
        Me.txtLB001207.Name = "txtLB001207"
        Me.txtLB001207.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLB001207.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtLB001207.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001207.Properties.MaxLength = 2
        Me.txtLB001207.Size = New System.Drawing.Size(35, 20)
        Me.txtLB001207.TabIndex = 9
        '
        'txtLB001206
        '
        Me.txtLB001206.Location = New System.Drawing.Point(85, 43)
        Me.txtLB001206.Name = "txtLB001206"
        Me.txtLB001206.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001206.Properties.MaxLength = 16
        Me.txtLB001206.Size = New System.Drawing.Size(400, 20)
        Me.txtLB001206.TabIndex = 7
        '
        'cmbLB001204
        '
        Me.cmbLB001204.Location = New System.Drawing.Point(601, 16)
        Me.cmbLB001204.Name = "cmbLB001204"
        Me.cmbLB001204.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbLB001204.Size = New System.Drawing.Size(67, 20)
        Me.cmbLB001204.TabIndex = 5
        '
        'chkLB001203
        '
        Me.chkLB001203.Location = New System.Drawing.Point(357, 16)
        Me.chkLB001203.Name = "chkLB001203"
        Me.chkLB001203.Properties.Caption = "203 - Unità immobiliare parziale"
        Me.chkLB001203.Size = New System.Drawing.Size(175, 20)
        Me.chkLB001203.TabIndex = 3
        '
        'txtLB001201
        '
        Me.txtLB001201.EditValue = "0"
        Me.txtLB001201.Location = New System.Drawing.Point(145, 16)
        Me.txtLB001201.Name = "txtLB001201"
        Me.txtLB001201.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLB001201.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtLB001201.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001201.Properties.MaxLength = 99
        Me.txtLB001201.Properties.NullText = "0"
        Me.txtLB001201.Properties.NullValuePrompt = "0"
        Me.txtLB001201.Properties.UseMaskAsDisplayFormat = True
        Me.txtLB001201.Size = New System.Drawing.Size(38, 20)
        Me.txtLB001201.TabIndex = 1
        '
        'txtLB001205
        '
        Me.txtLB001205.EditValue = "0"
        Me.txtLB001205.Location = New System.Drawing.Point(839, 16)
        Me.txtLB001205.Name = "txtLB001205"
        Me.txtLB001205.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLB001205.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtLB001205.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001205.Properties.MaxLength = 6
        Me.txtLB001205.Properties.NullText = "0"
        Me.txtLB001205.Properties.NullValuePrompt = "0"
        Me.txtLB001205.Properties.UseMaskAsDisplayFormat = True
        Me.txtLB001205.Size = New System.Drawing.Size(32, 20)
        Me.txtLB001205.TabIndex = 12
        '
        'chkLB001202
        '
        Me.chkLB001202.Location = New System.Drawing.Point(189, 16)
        Me.chkLB001202.Name = "chkLB001202"
        Me.chkLB001202.Properties.Caption = "202 - Unità immobiliare intera"
        Me.chkLB001202.Size = New System.Drawing.Size(162, 20)
        Me.chkLB001202.TabIndex = 2
        '
        'Label734
        '
        Me.Label734.AutoSize = True
        Me.Label734.Location = New System.Drawing.Point(538, 19)
        Me.Label734.Name = "Label734"
        Me.Label734.Size = New System.Drawing.Size(57, 13)
        Me.Label734.TabIndex = 4
        Me.Label734.Text = "204- Anno"
        '
        'Label735
        '
        Me.Label735.AutoSize = True
        Me.Label735.BackColor = System.Drawing.Color.Transparent
        Me.Label735.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label735.Location = New System.Drawing.Point(301, 111)
        Me.Label735.Name = "Label735"
        Me.Label735.Size = New System.Drawing.Size(113, 13)
        Me.Label735.TabIndex = 36
        Me.Label735.Text = "220 - Ritenuta operata"
        '
        'Label736
        '
        Me.Label736.AutoSize = True
        Me.Label736.BackColor = System.Drawing.Color.Transparent
        Me.Label736.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label736.Location = New System.Drawing.Point(5, 110)
        Me.Label736.Name = "Label736"
        Me.Label736.Size = New System.Drawing.Size(129, 13)
        Me.Label736.TabIndex = 34
        Me.Label736.Text = "219 - Importo corrispettivo"
        Me.Label736.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label737
        '
        Me.Label737.AutoSize = True
        Me.Label737.Location = New System.Drawing.Point(730, 65)
        Me.Label737.Name = "Label737"
        Me.Label737.Size = New System.Drawing.Size(71, 13)
        Me.Label737.TabIndex = 22
        Me.Label737.Text = "213 - Interno"
        '
        'Label738
        '
        Me.Label738.AutoSize = True
        Me.Label738.Location = New System.Drawing.Point(660, 65)
        Me.Label738.Name = "Label738"
        Me.Label738.Size = New System.Drawing.Size(60, 13)
        Me.Label738.TabIndex = 19
        Me.Label738.Text = "212 - Scala"
        '
        'Label739
        '
        Me.Label739.AutoSize = True
        Me.Label739.Location = New System.Drawing.Point(584, 65)
        Me.Label739.Name = "Label739"
        Me.Label739.Size = New System.Drawing.Size(75, 13)
        Me.Label739.TabIndex = 17
        Me.Label739.Text = "211 - N. civico"
        '
        'Label740
        '
        Me.Label740.AutoSize = True
        Me.Label740.Location = New System.Drawing.Point(178, 65)
        Me.Label740.Name = "Label740"
        Me.Label740.Size = New System.Drawing.Size(75, 13)
        Me.Label740.TabIndex = 15
        Me.Label740.Text = "210 - Indirizzo"
        '
        'Label741
        '
        Me.Label741.AutoSize = True
        Me.Label741.Location = New System.Drawing.Point(5, 66)
        Me.Label741.Name = "Label741"
        Me.Label741.Size = New System.Drawing.Size(166, 13)
        Me.Label741.TabIndex = 13
        Me.Label741.Text = "209 - Tipologia (via, piazza, ecc.)"
        '
        'Label742
        '
        Me.Label742.AutoSize = True
        Me.Label742.Location = New System.Drawing.Point(650, 46)
        Me.Label742.Name = "Label742"
        Me.Label742.Size = New System.Drawing.Size(109, 13)
        Me.Label742.TabIndex = 10
        Me.Label742.Text = "208 - Codice Comune"
        '
        'Label743
        '
        Me.Label743.AutoSize = True
        Me.Label743.Location = New System.Drawing.Point(491, 46)
        Me.Label743.Name = "Label743"
        Me.Label743.Size = New System.Drawing.Size(110, 13)
        Me.Label743.TabIndex = 8
        Me.Label743.Text = "207 - Provincia (sigla)"
        '
        'Label744
        '
        Me.Label744.AutoSize = True
        Me.Label744.Location = New System.Drawing.Point(7, 45)
        Me.Label744.Name = "Label744"
        Me.Label744.Size = New System.Drawing.Size(74, 13)
        Me.Label744.TabIndex = 21
        Me.Label744.Text = "206 - Comune"
        '
        'Label745
        '
        Me.Label745.BackColor = System.Drawing.Color.Transparent
        Me.Label745.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label745.Location = New System.Drawing.Point(674, 21)
        Me.Label745.Name = "Label745"
        Me.Label745.Size = New System.Drawing.Size(159, 12)
        Me.Label745.TabIndex = 6
        Me.Label745.Text = "205 - Durata del contratto anno rif."
        Me.Label745.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label746
        '
        Me.Label746.AutoSize = True
        Me.Label746.BackColor = System.Drawing.Color.Transparent
        Me.Label746.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label746.Location = New System.Drawing.Point(5, 19)
        Me.Label746.Name = "Label746"
        Me.Label746.Size = New System.Drawing.Size(134, 13)
        Me.Label746.TabIndex = 0
        Me.Label746.Text = "201 - N. contratti locazione"
        Me.Label746.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'GroupControl64
        '
        Me.GroupControl64.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl64.Controls.Add(Me.txtLB001422)
        Me.GroupControl64.Controls.Add(Me.Label919)
        Me.GroupControl64.Controls.Add(Me.chkLB001421)
        Me.GroupControl64.Controls.Add(Me.txtLB001420)
        Me.GroupControl64.Controls.Add(Me.txtLB001419)
        Me.GroupControl64.Controls.Add(Me.txtLB001413)
        Me.GroupControl64.Controls.Add(Me.txtLB001412)
        Me.GroupControl64.Controls.Add(Me.txtLB001411)
        Me.GroupControl64.Controls.Add(Me.txtLB001410)
        Me.GroupControl64.Controls.Add(Me.txtLB001409)
        Me.GroupControl64.Controls.Add(Me.txtLB001408)
        Me.GroupControl64.Controls.Add(Me.txtLB001407)
        Me.GroupControl64.Controls.Add(Me.txtLB001406)
        Me.GroupControl64.Controls.Add(Me.cmbLB001404)
        Me.GroupControl64.Controls.Add(Me.chkLB001403)
        Me.GroupControl64.Controls.Add(Me.txtLB001401)
        Me.GroupControl64.Controls.Add(Me.txtLB001405)
        Me.GroupControl64.Controls.Add(Me.chkLB001402)
        Me.GroupControl64.Controls.Add(Me.Label824)
        Me.GroupControl64.Controls.Add(Me.Label825)
        Me.GroupControl64.Controls.Add(Me.Label826)
        Me.GroupControl64.Controls.Add(Me.Label830)
        Me.GroupControl64.Controls.Add(Me.Label831)
        Me.GroupControl64.Controls.Add(Me.Label832)
        Me.GroupControl64.Controls.Add(Me.Label833)
        Me.GroupControl64.Controls.Add(Me.Label834)
        Me.GroupControl64.Controls.Add(Me.Label835)
        Me.GroupControl64.Controls.Add(Me.Label836)
        Me.GroupControl64.Controls.Add(Me.Label837)
        Me.GroupControl64.Controls.Add(Me.Label838)
        Me.GroupControl64.Controls.Add(Me.Label839)
        Me.GroupControl64.GroupStyle = DevExpress.Utils.GroupStyle.Title
        Me.GroupControl64.Location = New System.Drawing.Point(3, 142)
        Me.GroupControl64.Name = "GroupControl64"
        Me.GroupControl64.Size = New System.Drawing.Size(1238, 141)
        Me.GroupControl64.TabIndex = 16
        '
        'txtLB001422
        '
        Me.txtLB001422.Location = New System.Drawing.Point(858, 106)
        Me.txtLB001422.Name = "txtLB001422"
        Me.txtLB001422.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001422.Properties.MaxLength = 18
        Me.txtLB001422.Size = New System.Drawing.Size(152, 20)
        Me.txtLB001422.TabIndex = 69
        '
        'Label919
        '
        Me.Label919.AutoSize = True
        Me.Label919.Location = New System.Drawing.Point(764, 109)
        Me.Label919.Name = "Label919"
        Me.Label919.Size = New System.Drawing.Size(88, 13)
        Me.Label919.TabIndex = 68
        Me.Label919.Text = "422 - Codice CIN"
        '
        'chkLB001421
        '
        Me.chkLB001421.Location = New System.Drawing.Point(582, 106)
        Me.chkLB001421.Name = "chkLB001421"
        Me.chkLB001421.Properties.Caption = "421 - Locatore non proprietario"
        Me.chkLB001421.Size = New System.Drawing.Size(240, 20)
        Me.chkLB001421.TabIndex = 67
        '
        'txtLB001420
        '
        Me.txtLB001420.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtLB001420.Location = New System.Drawing.Point(416, 106)
        Me.txtLB001420.Name = "txtLB001420"
        Me.txtLB001420.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLB001420.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtLB001420.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001420.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtLB001420.Properties.MaskSettings.Set("mask", "n")
        Me.txtLB001420.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtLB001420.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtLB001420.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtLB001420.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Zero)
        Me.txtLB001420.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtLB001420.Properties.MaxLength = 11
        Me.txtLB001420.Properties.NullText = "0"
        Me.txtLB001420.Properties.NullValuePrompt = "0"
        Me.txtLB001420.Properties.UseMaskAsDisplayFormat = True
        Me.txtLB001420.Size = New System.Drawing.Size(140, 20)
        Me.txtLB001420.TabIndex = 66
        '
        'txtLB001419
        '
        Me.txtLB001419.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtLB001419.Location = New System.Drawing.Point(145, 106)
        Me.txtLB001419.Name = "txtLB001419"
        Me.txtLB001419.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLB001419.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtLB001419.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001419.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtLB001419.Properties.MaskSettings.Set("mask", "n")
        Me.txtLB001419.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtLB001419.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtLB001419.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtLB001419.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Zero)
        Me.txtLB001419.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtLB001419.Properties.MaxLength = 11
        Me.txtLB001419.Properties.NullText = "0"
        Me.txtLB001419.Properties.NullValuePrompt = "0"
        Me.txtLB001419.Properties.UseMaskAsDisplayFormat = True
        Me.txtLB001419.Size = New System.Drawing.Size(140, 20)
        Me.txtLB001419.TabIndex = 65
        '
        'txtLB001413
        '
        Me.txtLB001413.Location = New System.Drawing.Point(733, 80)
        Me.txtLB001413.Name = "txtLB001413"
        Me.txtLB001413.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLB001413.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtLB001413.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001413.Properties.MaxLength = 16
        Me.txtLB001413.Size = New System.Drawing.Size(60, 20)
        Me.txtLB001413.TabIndex = 58
        '
        'txtLB001412
        '
        Me.txtLB001412.Location = New System.Drawing.Point(656, 80)
        Me.txtLB001412.Name = "txtLB001412"
        Me.txtLB001412.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLB001412.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtLB001412.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001412.Properties.MaxLength = 16
        Me.txtLB001412.Size = New System.Drawing.Size(60, 20)
        Me.txtLB001412.TabIndex = 57
        '
        'txtLB001411
        '
        Me.txtLB001411.Location = New System.Drawing.Point(587, 80)
        Me.txtLB001411.Name = "txtLB001411"
        Me.txtLB001411.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLB001411.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtLB001411.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001411.Properties.MaxLength = 16
        Me.txtLB001411.Size = New System.Drawing.Size(60, 20)
        Me.txtLB001411.TabIndex = 56
        '
        'txtLB001410
        '
        Me.txtLB001410.Location = New System.Drawing.Point(181, 80)
        Me.txtLB001410.Name = "txtLB001410"
        Me.txtLB001410.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001410.Properties.MaxLength = 16
        Me.txtLB001410.Size = New System.Drawing.Size(393, 20)
        Me.txtLB001410.TabIndex = 55
        '
        'txtLB001409
        '
        Me.txtLB001409.Location = New System.Drawing.Point(7, 80)
        Me.txtLB001409.Name = "txtLB001409"
        Me.txtLB001409.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001409.Properties.MaxLength = 16
        Me.txtLB001409.Size = New System.Drawing.Size(152, 20)
        Me.txtLB001409.TabIndex = 54
        '
        'txtLB001408
        '
        Me.txtLB001408.Location = New System.Drawing.Point(765, 42)
        Me.txtLB001408.Name = "txtLB001408"
        Me.txtLB001408.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLB001408.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtLB001408.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001408.Properties.MaxLength = 4
        Me.txtLB001408.Size = New System.Drawing.Size(55, 20)
        Me.txtLB001408.TabIndex = 53
        '
        'txtLB001407
        '
        Me.txtLB001407.Location = New System.Drawing.Point(607, 41)
        Me.txtLB001407.Name = "txtLB001407"
        Me.txtLB001407.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLB001407.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtLB001407.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001407.Properties.MaxLength = 2
        Me.txtLB001407.Size = New System.Drawing.Size(35, 20)
        Me.txtLB001407.TabIndex = 52
        '
        'txtLB001406
        '
        Me.txtLB001406.Location = New System.Drawing.Point(85, 42)
        Me.txtLB001406.Name = "txtLB001406"
        Me.txtLB001406.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001406.Properties.MaxLength = 16
        Me.txtLB001406.Size = New System.Drawing.Size(400, 20)
        Me.txtLB001406.TabIndex = 51
        '
        'cmbLB001404
        '
        Me.cmbLB001404.Location = New System.Drawing.Point(601, 15)
        Me.cmbLB001404.Name = "cmbLB001404"
        Me.cmbLB001404.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbLB001404.Size = New System.Drawing.Size(67, 20)
        Me.cmbLB001404.TabIndex = 25
        '
        'chkLB001403
        '
        Me.chkLB001403.Location = New System.Drawing.Point(357, 15)
        Me.chkLB001403.Name = "chkLB001403"
        Me.chkLB001403.Properties.Caption = "403 - Unità immobiliare parziale"
        Me.chkLB001403.Size = New System.Drawing.Size(175, 20)
        Me.chkLB001403.TabIndex = 50
        '
        'txtLB001401
        '
        Me.txtLB001401.EditValue = "0"
        Me.txtLB001401.Location = New System.Drawing.Point(145, 15)
        Me.txtLB001401.Name = "txtLB001401"
        Me.txtLB001401.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLB001401.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtLB001401.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001401.Properties.MaxLength = 99
        Me.txtLB001401.Properties.UseMaskAsDisplayFormat = True
        Me.txtLB001401.Size = New System.Drawing.Size(38, 20)
        Me.txtLB001401.TabIndex = 49
        '
        'txtLB001405
        '
        Me.txtLB001405.EditValue = "0"
        Me.txtLB001405.Location = New System.Drawing.Point(839, 15)
        Me.txtLB001405.Name = "txtLB001405"
        Me.txtLB001405.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLB001405.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtLB001405.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001405.Properties.MaxLength = 6
        Me.txtLB001405.Properties.NullText = "0"
        Me.txtLB001405.Properties.NullValuePrompt = "0"
        Me.txtLB001405.Properties.UseMaskAsDisplayFormat = True
        Me.txtLB001405.Size = New System.Drawing.Size(32, 20)
        Me.txtLB001405.TabIndex = 23
        '
        'chkLB001402
        '
        Me.chkLB001402.Location = New System.Drawing.Point(189, 15)
        Me.chkLB001402.Name = "chkLB001402"
        Me.chkLB001402.Properties.Caption = "402 - Unità immobiliare intera"
        Me.chkLB001402.Size = New System.Drawing.Size(162, 20)
        Me.chkLB001402.TabIndex = 24
        '
        'Label824
        '
        Me.Label824.AutoSize = True
        Me.Label824.Location = New System.Drawing.Point(538, 18)
        Me.Label824.Name = "Label824"
        Me.Label824.Size = New System.Drawing.Size(57, 13)
        Me.Label824.TabIndex = 33
        Me.Label824.Text = "404- Anno"
        '
        'Label825
        '
        Me.Label825.AutoSize = True
        Me.Label825.BackColor = System.Drawing.Color.Transparent
        Me.Label825.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label825.Location = New System.Drawing.Point(297, 109)
        Me.Label825.Name = "Label825"
        Me.Label825.Size = New System.Drawing.Size(113, 13)
        Me.Label825.TabIndex = 45
        Me.Label825.Text = "420 - Ritenuta operata"
        '
        'Label826
        '
        Me.Label826.AutoSize = True
        Me.Label826.BackColor = System.Drawing.Color.Transparent
        Me.Label826.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label826.Location = New System.Drawing.Point(5, 109)
        Me.Label826.Name = "Label826"
        Me.Label826.Size = New System.Drawing.Size(129, 13)
        Me.Label826.TabIndex = 43
        Me.Label826.Text = "419 - Importo corrispettivo"
        Me.Label826.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label830
        '
        Me.Label830.AutoSize = True
        Me.Label830.Location = New System.Drawing.Point(730, 64)
        Me.Label830.Name = "Label830"
        Me.Label830.Size = New System.Drawing.Size(71, 13)
        Me.Label830.TabIndex = 42
        Me.Label830.Text = "413 - Interno"
        '
        'Label831
        '
        Me.Label831.AutoSize = True
        Me.Label831.Location = New System.Drawing.Point(660, 64)
        Me.Label831.Name = "Label831"
        Me.Label831.Size = New System.Drawing.Size(60, 13)
        Me.Label831.TabIndex = 41
        Me.Label831.Text = "412 - Scala"
        '
        'Label832
        '
        Me.Label832.AutoSize = True
        Me.Label832.Location = New System.Drawing.Point(584, 64)
        Me.Label832.Name = "Label832"
        Me.Label832.Size = New System.Drawing.Size(75, 13)
        Me.Label832.TabIndex = 40
        Me.Label832.Text = "411 - N. civico"
        '
        'Label833
        '
        Me.Label833.AutoSize = True
        Me.Label833.Location = New System.Drawing.Point(178, 64)
        Me.Label833.Name = "Label833"
        Me.Label833.Size = New System.Drawing.Size(75, 13)
        Me.Label833.TabIndex = 39
        Me.Label833.Text = "410 - Indirizzo"
        '
        'Label834
        '
        Me.Label834.AutoSize = True
        Me.Label834.Location = New System.Drawing.Point(5, 64)
        Me.Label834.Name = "Label834"
        Me.Label834.Size = New System.Drawing.Size(166, 13)
        Me.Label834.TabIndex = 38
        Me.Label834.Text = "409 - Tipologia (via, piazza, ecc.)"
        '
        'Label835
        '
        Me.Label835.AutoSize = True
        Me.Label835.Location = New System.Drawing.Point(650, 45)
        Me.Label835.Name = "Label835"
        Me.Label835.Size = New System.Drawing.Size(109, 13)
        Me.Label835.TabIndex = 37
        Me.Label835.Text = "408 - Codice Comune"
        '
        'Label836
        '
        Me.Label836.AutoSize = True
        Me.Label836.Location = New System.Drawing.Point(491, 45)
        Me.Label836.Name = "Label836"
        Me.Label836.Size = New System.Drawing.Size(110, 13)
        Me.Label836.TabIndex = 36
        Me.Label836.Text = "407 - Provincia (sigla)"
        '
        'Label837
        '
        Me.Label837.AutoSize = True
        Me.Label837.Location = New System.Drawing.Point(5, 45)
        Me.Label837.Name = "Label837"
        Me.Label837.Size = New System.Drawing.Size(74, 13)
        Me.Label837.TabIndex = 34
        Me.Label837.Text = "406 - Comune"
        '
        'Label838
        '
        Me.Label838.BackColor = System.Drawing.Color.Transparent
        Me.Label838.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label838.Location = New System.Drawing.Point(674, 20)
        Me.Label838.Name = "Label838"
        Me.Label838.Size = New System.Drawing.Size(159, 12)
        Me.Label838.TabIndex = 35
        Me.Label838.Text = "405 - Durata del contratto anno rif."
        Me.Label838.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label839
        '
        Me.Label839.AutoSize = True
        Me.Label839.BackColor = System.Drawing.Color.Transparent
        Me.Label839.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label839.Location = New System.Drawing.Point(5, 18)
        Me.Label839.Name = "Label839"
        Me.Label839.Size = New System.Drawing.Size(134, 13)
        Me.Label839.TabIndex = 32
        Me.Label839.Text = "401 - N. contratti locazione"
        Me.Label839.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'frmCU
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1248, 706)
        Me.ControlBox = False
        Me.Controls.Add(Me.tabCertificazione)
        Me.Controls.Add(Me.RibbonControlCU)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmCU.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.Name = "frmCU"
        Me.Ribbon = Me.RibbonControlCU
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Certificazione Unica 2026"
        CType(Me.RibbonControlCU, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tabCertificazione, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabCertificazione.ResumeLayout(False)
        Me.tabPercipiente.ResumeLayout(False)
        CType(Me.grpTIPOINVIO, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpTIPOINVIO.ResumeLayout(False)
        Me.grpTIPOINVIO.PerformLayout()
        CType(Me.txtPROTOCOLLO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPROTOCOLLO_SOST_ANN.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        Me.GroupControl6.PerformLayout()
        CType(Me.chkEFRONTALIERE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkELUOGOATTINENZA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkENORESSHUMAKER.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbECODICESTATO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEINDIRIZZO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtELOCALITA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtECF.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        Me.GroupControl5.PerformLayout()
        CType(Me.txtRCF.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.chkFLAGCONFERMA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkQuadroL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkQuadroH.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkQuadroG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtORDINEINTERNO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.txtSTATOESTERO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl3.PerformLayout()
        CType(Me.txtCODICECOMUNE2026.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPR2026.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCOMUNE2026.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.txtCODICECOMUNE2025.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPR2025.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCOMUNE2025.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbCASIDIESCLUSIONE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbEVENTIECCEZ.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbCATECORIEPARTICOLARI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPRNASCITA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCOMUNENASCITA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbSESSO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDATANASCITA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNOME.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCOGNOME.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCF.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabG.ResumeLayout(False)
        CType(Me.UiTabPageG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTabPageG.ResumeLayout(False)
        Me.UiTabPageG1.ResumeLayout(False)
        CType(Me.GroupControl11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl11.ResumeLayout(False)
        CType(Me.txtDB001013.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbDB001011.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDB001009.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDB001008.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDB001007.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDB001006.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDB001012.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDB001005.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDB001004.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDB001003.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDB001002.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDB001001.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDB001010.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl7.ResumeLayout(False)
        CType(Me.udNModuliG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl8.ResumeLayout(False)
        CType(Me.txtDB001036.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDB001035.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDB001034.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDB001033.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDB001032.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDB001031.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDB001030.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDB001029.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDB001028.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDB001027.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDB001026.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDB001025.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDB001024.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDB001023.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDB001022.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDB001021.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTabPageG2.ResumeLayout(False)
        CType(Me.GroupControl12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl12.ResumeLayout(False)
        CType(Me.txtDB001153.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDB001152.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDB001151.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDB001143.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDB001142.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDB001141.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDB001133.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDB001132.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDB001131.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDB001127.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDB001128.Properties, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
