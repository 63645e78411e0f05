Partial Class frmCU
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mai nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart25()
        CType(Me.txtDB001782.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        CType(Me.txtDB001782.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001782.Properties.MaxLength = 11
        Me.txtDB001782.Properties.NullText = "0"
        Me.txtDB001782.Properties.NullValuePrompt = "0"
        Me.txtDB001782.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001782.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001782.TabIndex = 3
        Me.txtDB001781.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001781.Location = New System.Drawing.Point(62, 54)
        Me.txtDB001781.Name = "txtDB001781"
        Me.txtDB001781.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001781.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001781.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001781.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001781.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001781.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001781.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001781.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001781.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        CType(Me.txtDB001781.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001781.Properties.MaxLength = 11
        Me.txtDB001781.Properties.NullText = "0"
        Me.txtDB001781.Properties.NullValuePrompt = "0"
        Me.txtDB001781.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001781.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001781.TabIndex = 1
        '
        'Label219
        '
        Me.Label219.BackColor = System.Drawing.Color.Transparent
        Me.Label219.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label219.Location = New System.Drawing.Point(536, 77)
        Me.Label219.Name = "Label219"
        Me.Label219.Size = New System.Drawing.Size(262, 30)
        Me.Label219.TabIndex = 10
        Me.Label219.Text = "786 - CONTRATTO A TEMPO INDETERMINATO - Altri redditi di cui al punto 2"
        Me.Label219.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label235
        '
        Me.Label235.BackColor = System.Drawing.Color.Transparent
        Me.Label235.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label235.Location = New System.Drawing.Point(265, 77)
        Me.Label235.Name = "Label235"
        Me.Label235.Size = New System.Drawing.Size(265, 30)
        Me.Label235.TabIndex = 8
        Me.Label235.Text = "785 - CONTRATTO A TEMPO DETERMINATO - Reddito lordo lavoro sportivo professionist" &
    "ico under 23"
        Me.Label235.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label842
        '
        Me.Label842.BackColor = System.Drawing.Color.Transparent
        Me.Label842.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label842.Location = New System.Drawing.Point(6, 77)
        Me.Label842.Name = "Label842"
        Me.Label842.Size = New System.Drawing.Size(239, 30)
        Me.Label842.TabIndex = 6
        Me.Label842.Text = "784 - CONTRATTO A TEMPO DETERMINATO - Reddito lordo lavoro sportivo dilettantistic" &
    "o"
        Me.Label842.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label843
        '
        Me.Label843.BackColor = System.Drawing.Color.Transparent
        Me.Label843.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label843.Location = New System.Drawing.Point(537, 23)
        Me.Label843.Name = "Label843"
        Me.Label843.Size = New System.Drawing.Size(262, 28)
        Me.Label843.TabIndex = 4
        Me.Label843.Text = "783 - CONTRATTO A TEMPO INDETERMINATO - Altri redditi di cui al punto 1"
        Me.Label843.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label857
        '
        Me.Label857.BackColor = System.Drawing.Color.Transparent
        Me.Label857.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label857.Location = New System.Drawing.Point(266, 23)
        Me.Label857.Name = "Label857"
        Me.Label857.Size = New System.Drawing.Size(265, 28)
        Me.Label857.TabIndex = 2
        Me.Label857.Text = "782 - CONTRATTO A TEMPO INDETERMINATO - Reddito lordo lavoro sportivo professionis" &
    "tico under 23"
        Me.Label857.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label858
        '
        Me.Label858.BackColor = System.Drawing.Color.Transparent
        Me.Label858.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label858.Location = New System.Drawing.Point(6, 23)
        Me.Label858.Name = "Label858"
        Me.Label858.Size = New System.Drawing.Size(254, 28)
        Me.Label858.TabIndex = 0
        Me.Label858.Text = "781 - CONTRATTO A TEMPO INDETERMINATO - Reddito lordo lavoro sportivo dilettantisti" &
    "co"
        Me.Label858.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'GroupControl34
        '
        Me.GroupControl34.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl34.Controls.Add(Me.txtDB001756)
        Me.GroupControl34.Controls.Add(Me.cmbDB001755)
        Me.GroupControl34.Controls.Add(Me.txtDB001754)
        Me.GroupControl34.Controls.Add(Me.cmbDB001753)
        Me.GroupControl34.Controls.Add(Me.txtDB001752)
        Me.GroupControl34.Controls.Add(Me.cmbDB001751)
        Me.GroupControl34.Controls.Add(Me.Label768)
        Me.GroupControl34.Controls.Add(Me.Label769)
        Me.GroupControl34.Controls.Add(Me.Label766)
        Me.GroupControl34.Controls.Add(Me.Label767)
        Me.GroupControl34.Controls.Add(Me.Label764)
        Me.GroupControl34.Controls.Add(Me.Label765)
        Me.GroupControl34.Location = New System.Drawing.Point(3, 148)
        Me.GroupControl34.Name = "GroupControl34"
        Me.GroupControl34.Size = New System.Drawing.Size(623, 61)
        Me.GroupControl34.TabIndex = 0
        Me.GroupControl34.Text = "PARTICOLARI TIPOLOGIE REDDITUALI"
        '
        'txtDB001756
        '
        Me.txtDB001756.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001756.Location = New System.Drawing.Point(509, 39)
        Me.txtDB001756.Name = "txtDB001756"
        Me.txtDB001756.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001756.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001756.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001756.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001756.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001756.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001756.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001756.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001756.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        CType(Me.txtDB001756.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001756.Properties.MaxLength = 11
        Me.txtDB001756.Properties.NullText = "0"
        Me.txtDB001756.Properties.NullValuePrompt = "0"
        Me.txtDB001756.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001756.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001756.TabIndex = 11
        '
        'cmbDB001755
        '
        Me.cmbDB001755.Location = New System.Drawing.Point(437, 39)
        Me.cmbDB001755.Name = "cmbDB001755"
        Me.cmbDB001755.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(-5, DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.cmbDB001755.Size = New System.Drawing.Size(53, 20)
        Me.cmbDB001755.TabIndex = 9
        '
        'txtDB001754
        '
        Me.txtDB001754.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001754.Location = New System.Drawing.Point(297, 39)
        Me.txtDB001754.Name = "txtDB001754"
        Me.txtDB001754.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001754.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001754.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001754.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001754.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001754.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001754.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001754.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001754.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        CType(Me.txtDB001754.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001754.Properties.MaxLength = 11
        Me.txtDB001754.Properties.NullText = "0"
        Me.txtDB001754.Properties.NullValuePrompt = "0"
        Me.txtDB001754.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001754.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001754.TabIndex = 7
        '
        'cmbDB001753
        '
        Me.cmbDB001753.Location = New System.Drawing.Point(225, 39)
        Me.cmbDB001753.Name = "cmbDB001753"
        Me.cmbDB001753.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(-5, DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.cmbDB001753.Size = New System.Drawing.Size(53, 20)
        Me.cmbDB001753.TabIndex = 5
        '
        'txtDB001752
        '
        Me.txtDB001752.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001752.Location = New System.Drawing.Point(85, 39)
        Me.txtDB001752.Name = "txtDB001752"
        Me.txtDB001752.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001752.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001752.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001752.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001752.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001752.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001752.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001752.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001752.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        CType(Me.txtDB001752.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001752.Properties.MaxLength = 11
        Me.txtDB001752.Properties.NullText = "0"
        Me.txtDB001752.Properties.NullValuePrompt = "0"
        Me.txtDB001752.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001752.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001752.TabIndex = 3
        '
        'cmbDB001751
        '
        Me.cmbDB001751.Location = New System.Drawing.Point(13, 39)
        Me.cmbDB001751.Name = "cmbDB001751"
        Me.cmbDB001751.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(-5, DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.cmbDB001751.Size = New System.Drawing.Size(53, 20)
        Me.cmbDB001751.TabIndex = 1
        '
        'Label768
        '
        Me.Label768.AutoSize = True
        Me.Label768.Location = New System.Drawing.Point(434, 23)
        Me.Label768.Name = "Label768"
        Me.Label768.Size = New System.Drawing.Size(67, 13)
        Me.Label768.TabIndex = 8
        Me.Label768.Text = "755 - Codice"
        '
        'Label769
        '
        Me.Label769.AutoSize = True
        Me.Label769.Location = New System.Drawing.Point(532, 23)
        Me.Label769.Name = "Label769"
        Me.Label769.Size = New System.Drawing.Size(73, 13)
        Me.Label769.TabIndex = 10
        Me.Label769.Text = "756 - Importo"
        '
        'Label766
        '
        Me.Label766.AutoSize = True
        Me.Label766.Location = New System.Drawing.Point(222, 23)
        Me.Label766.Name = "Label766"
        Me.Label766.Size = New System.Drawing.Size(67, 13)
        Me.Label766.TabIndex = 4
        Me.Label766.Text = "753 - Codice"
        '
        'Label767
        '
        Me.Label767.AutoSize = True
        Me.Label767.Location = New System.Drawing.Point(320, 23)
        Me.Label767.Name = "Label767"
        Me.Label767.Size = New System.Drawing.Size(73, 13)
        Me.Label767.TabIndex = 6
        Me.Label767.Text = "754 - Importo"
        '
        'Label764
        '
        Me.Label764.AutoSize = True
        Me.Label764.Location = New System.Drawing.Point(10, 23)
        Me.Label764.Name = "Label764"
        Me.Label764.Size = New System.Drawing.Size(67, 13)
        Me.Label764.TabIndex = 0
        Me.Label764.Text = "751 - Codice"
        '
        'Label765
        '
        Me.Label765.AutoSize = True
        Me.Label765.Location = New System.Drawing.Point(108, 23)
        Me.Label765.Name = "Label765"
        Me.Label765.Size = New System.Drawing.Size(73, 13)
        Me.Label765.TabIndex = 2
        Me.Label765.Text = "752 - Importo"
        '
        'GroupControl35
        '
        Me.GroupControl35.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl35.Controls.Add(Me.txtDB001776)
        Me.GroupControl35.Controls.Add(Me.Label894)
        Me.GroupControl35.Controls.Add(Me.txtDB001775)
        Me.GroupControl35.Controls.Add(Me.txtDB001774)
        Me.GroupControl35.Controls.Add(Me.txtDB001773)
        Me.GroupControl35.Controls.Add(Me.txtDB001772)
        Me.GroupControl35.Controls.Add(Me.txtDB001771)
        Me.GroupControl35.Controls.Add(Me.Label791)
        Me.GroupControl35.Controls.Add(Me.Label792)
        Me.GroupControl35.Controls.Add(Me.Label794)
        Me.GroupControl35.Controls.Add(Me.Label795)
        Me.GroupControl35.Controls.Add(Me.Label796)
        Me.GroupControl35.Location = New System.Drawing.Point(3, 299)
        Me.GroupControl35.Name = "GroupControl35"
        Me.GroupControl35.Size = New System.Drawing.Size(1239, 78)
        Me.GroupControl35.TabIndex = 2
        Me.GroupControl35.Text = "REDDITI DEI PUNTI DA 1 A 5 AL NETTO DEI COMPENSI DI CAMPIONE D'ITALIA"
        '
        'txtDB001776
        '
        Me.txtDB001776.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001776.Location = New System.Drawing.Point(823, 54)
        Me.txtDB001776.Name = "txtDB001776"
        Me.txtDB001776.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001776.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001776.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001776.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001776.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001776.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001776.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001776.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001776.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        CType(Me.txtDB001776.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001776.Properties.MaxLength = 11
        Me.txtDB001776.Properties.NullText = "0"
        Me.txtDB001776.Properties.NullValuePrompt = "0"
        Me.txtDB001776.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001776.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001776.TabIndex = 15
        '
        'Label894
        '
        Me.Label894.BackColor = System.Drawing.Color.Transparent
        Me.Label894.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label894.Location = New System.Drawing.Point(792, 24)
        Me.Label894.Name = "Label894"
        Me.Label894.Size = New System.Drawing.Size(168, 28)
        Me.Label894.TabIndex = 14
        Me.Label894.Text = "776 - Compensi corrisposti agli addetti alle corse ippiche"
        Me.Label894.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001775
        '
        Me.txtDB001775.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001775.Location = New System.Drawing.Point(668, 53)
        Me.txtDB001775.Name = "txtDB001775"
        Me.txtDB001775.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001775.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001775.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001775.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001775.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001775.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001775.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001775.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001775.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        CType(Me.txtDB001775.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001775.Properties.MaxLength = 11
        Me.txtDB001775.Properties.NullText = "0"
        Me.txtDB001775.Properties.NullValuePrompt = "0"
        Me.txtDB001775.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001775.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001775.TabIndex = 9
        '
        'txtDB001774
        '
        Me.txtDB001774.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001774.Location = New System.Drawing.Point(562, 53)
        Me.txtDB001774.Name = "txtDB001774"
        Me.txtDB001774.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001774.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001774.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001774.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001774.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001774.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001774.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001774.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001774.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        CType(Me.txtDB001774.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001774.Properties.MaxLength = 11
        Me.txtDB001774.Properties.NullText = "0"
        Me.txtDB001774.Properties.NullValuePrompt = "0"
        Me.txtDB001774.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001774.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001774.TabIndex = 7
        '
        'txtDB001773
        '
        Me.txtDB001773.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001773.Location = New System.Drawing.Point(458, 53)
        Me.txtDB001773.Name = "txtDB001773"
        Me.txtDB001773.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001773.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001773.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001773.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001773.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001773.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001773.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001773.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001773.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        CType(Me.txtDB001773.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001773.Properties.MaxLength = 11
        Me.txtDB001773.Properties.NullText = "0"
        Me.txtDB001773.Properties.NullValuePrompt = "0"
        Me.txtDB001773.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001773.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001773.TabIndex = 5
        '
        'txtDB001772
        '
        Me.txtDB001772.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001772.Location = New System.Drawing.Point(284, 54)
        Me.txtDB001772.Name = "txtDB001772"
        Me.txtDB001772.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001772.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001772.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001772.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001772.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001772.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001772.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001772.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001772.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        CType(Me.txtDB001772.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001772.Properties.MaxLength = 11
        Me.txtDB001772.Properties.NullText = "0"
        Me.txtDB001772.Properties.NullValuePrompt = "0"
        Me.txtDB001772.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001772.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001772.TabIndex = 3
        '
        'txtDB001771
        '
        Me.txtDB001771.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001771.Location = New System.Drawing.Point(49, 53)
        Me.txtDB001771.Name = "txtDB001771"
        Me.txtDB001771.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001771.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001771.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001771.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001771.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001771.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001771.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001771.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001771.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        CType(Me.txtDB001771.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001771.Properties.MaxLength = 11
        Me.txtDB001771.Properties.NullText = "0"
        Me.txtDB001771.Properties.NullValuePrompt = "0"
        Me.txtDB001771.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001771.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001771.TabIndex = 1
        '
        'Label791
        '
        Me.Label791.BackColor = System.Drawing.Color.Transparent
        Me.Label791.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label791.Location = New System.Drawing.Point(665, 23)
        Me.Label791.Name = "Label791"
        Me.Label791.Size = New System.Drawing.Size(121, 28)
        Me.Label791.TabIndex = 8
        Me.Label791.Text = "775 - Assegni periodici corrisposti dal coniuge"
        Me.Label791.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label792
        '
        Me.Label792.BackColor = System.Drawing.Color.Transparent
        Me.Label792.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label792.Location = New System.Drawing.Point(564, 22)
        Me.Label792.Name = "Label792"
        Me.Label792.Size = New System.Drawing.Size(100, 28)
        Me.Label792.TabIndex = 6
        Me.Label792.Text = "774 - Altri redditi assimilati"
        Me.Label792.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label794
        '
        Me.Label794.BackColor = System.Drawing.Color.Transparent
        Me.Label794.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label794.Location = New System.Drawing.Point(458, 22)
        Me.Label794.Name = "Label794"
        Me.Label794.Size = New System.Drawing.Size(100, 28)
        Me.Label794.TabIndex = 4
        Me.Label794.Text = "773 - Redditi di Pensione"
        Me.Label794.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label795
        '
        Me.Label795.BackColor = System.Drawing.Color.Transparent
        Me.Label795.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label795.Location = New System.Drawing.Point(235, 22)
        Me.Label795.Name = "Label795"
        Me.Label795.Size = New System.Drawing.Size(217, 30)
        Me.Label795.TabIndex = 2
        Me.Label795.Text = "772 - Redditi di lavoro dipendente e assimilati con contratto a tempo determinato" &
    ""
        Me.Label795.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label796
        '
        Me.Label796.BackColor = System.Drawing.Color.Transparent
        Me.Label796.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label796.Location = New System.Drawing.Point(5, 22)
        Me.Label796.Name = "Label796"
        Me.Label796.Size = New System.Drawing.Size(224, 28)
        Me.Label796.TabIndex = 0
        Me.Label796.Text = "771 - Redditi di lavoro dipendente e assimilati con contratto a tempo indetermina" &
    "to"
        Me.Label796.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'GroupControl26
        '
        Me.GroupControl26.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl26.Controls.Add(Me.txtDB001767)
        Me.GroupControl26.Controls.Add(Me.Label892)
        Me.GroupControl26.Controls.Add(Me.txtDB001766)
        Me.GroupControl26.Controls.Add(Me.txtDB001765)
        Me.GroupControl26.Controls.Add(Me.txtDB001764)
        Me.GroupControl26.Controls.Add(Me.txtDB001763)
        Me.GroupControl26.Controls.Add(Me.txtDB001762)
        Me.GroupControl26.Controls.Add(Me.txtDB001761)
        Me.GroupControl26.Controls.Add(Me.Label790)
        Me.GroupControl26.Controls.Add(Me.Label789)
        Me.GroupControl26.Controls.Add(Me.Label788)
        Me.GroupControl26.Controls.Add(Me.Label787)
        Me.GroupControl26.Controls.Add(Me.Label785)
        Me.GroupControl26.Controls.Add(Me.Label786)
        Me.GroupControl26.Location = New System.Drawing.Point(3, 215)
        Me.GroupControl26.Name = "GroupControl26"
        Me.GroupControl26.Size = New System.Drawing.Size(1239, 78)
        Me.GroupControl26.TabIndex = 1
        Me.GroupControl26.Text = "COMPENSO LORDO CAMPIONE D'ITALIA"
        '
        'txtDB001767
        '
        Me.txtDB001767.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001767.Location = New System.Drawing.Point(944, 54)
        Me.txtDB001767.Name = "txtDB001767"
        Me.txtDB001767.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001767.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001767.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001767.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001767.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001767.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001767.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001767.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001767.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        CType(Me.txtDB001767.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001767.Properties.MaxLength = 11
        Me.txtDB001767.Properties.NullText = "0"
        Me.txtDB001767.Properties.NullValuePrompt = "0"
        Me.txtDB001767.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001767.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001767.TabIndex = 13
        '
        'Label892
        '
        Me.Label892.BackColor = System.Drawing.Color.Transparent
        Me.Label892.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label892.Location = New System.Drawing.Point(913, 24)
        Me.Label892.Name = "Label892"
        Me.Label892.Size = New System.Drawing.Size(168, 28)
        Me.Label892.TabIndex = 12
        Me.Label892.Text = "767 - Compensi corrisposti agli addetti alle corse ippiche"
        Me.Label892.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001766
        '
        Me.txtDB001766.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001766.Location = New System.Drawing.Point(789, 53)
        Me.txtDB001766.Name = "txtDB001766"
        Me.txtDB001766.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001766.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001766.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001766.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001766.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001766.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001766.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001766.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001766.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        CType(Me.txtDB001766.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001766.Properties.MaxLength = 11
        Me.txtDB001766.Properties.NullText = "0"
        Me.txtDB001766.Properties.NullValuePrompt = "0"
        Me.txtDB001766.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001766.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001766.TabIndex = 11
        '
        'txtDB001765
        '
        Me.txtDB001765.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001765.Location = New System.Drawing.Point(669, 54)
        Me.txtDB001765.Name = "txtDB001765"
        Me.txtDB001765.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001765.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001765.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001765.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001765.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001765.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001765.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001765.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001765.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        CType(Me.txtDB001765.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001765.Properties.MaxLength = 11
        Me.txtDB001765.Properties.NullText = "0"
        Me.txtDB001765.Properties.NullValuePrompt = "0"
        Me.txtDB001765.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001765.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001765.TabIndex = 9
        '
        'txtDB001764
        '
        Me.txtDB001764.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001764.Location = New System.Drawing.Point(563, 53)
        Me.txtDB001764.Name = "txtDB001764"
        Me.txtDB001764.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001764.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001764.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001764.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001764.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001764.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001764.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001764.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001764.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        CType(Me.txtDB001764.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001764.Properties.MaxLength = 11
        Me.txtDB001764.Properties.NullText = "0"
        Me.txtDB001764.Properties.NullValuePrompt = "0"
        Me.txtDB001764.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001764.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001764.TabIndex = 7
        '
        'txtDB001763
        '
        Me.txtDB001763.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001763.Location = New System.Drawing.Point(459, 54)
        Me.txtDB001763.Name = "txtDB001763"
        Me.txtDB001763.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001763.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001763.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001763.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001763.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001763.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001763.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001763.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001763.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        CType(Me.txtDB001763.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001763.Properties.MaxLength = 11
        Me.txtDB001763.Properties.NullText = "0"
        Me.txtDB001763.Properties.NullValuePrompt = "0"
        Me.txtDB001763.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001763.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001763.TabIndex = 5
        '
        'txtDB001762
        '
        Me.txtDB001762.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001762.Location = New System.Drawing.Point(282, 54)
        Me.txtDB001762.Name = "txtDB001762"
        Me.txtDB001762.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001762.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001762.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001762.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001762.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001762.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001762.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001762.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001762.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        CType(Me.txtDB001762.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001762.Properties.MaxLength = 11
        Me.txtDB001762.Properties.NullText = "0"
        Me.txtDB001762.Properties.NullValuePrompt = "0"
        Me.txtDB001762.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001762.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001762.TabIndex = 3
        '
        'txtDB001761
        '
        Me.txtDB001761.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001761.Location = New System.Drawing.Point(47, 53)
        Me.txtDB001761.Name = "txtDB001761"
        Me.txtDB001761.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001761.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001761.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001761.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001761.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001761.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001761.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001761.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001761.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        CType(Me.txtDB001761.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001761.Properties.MaxLength = 11
        Me.txtDB001761.Properties.NullText = "0"
        Me.txtDB001761.Properties.NullValuePrompt = "0"
        Me.txtDB001761.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001761.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001761.TabIndex = 1
        '
        'Label790
        '
        Me.Label790.BackColor = System.Drawing.Color.Transparent
        Me.Label790.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label790.Location = New System.Drawing.Point(786, 23)
        Me.Label790.Name = "Label790"
        Me.Label790.Size = New System.Drawing.Size(128, 28)
        Me.Label790.TabIndex = 10
        Me.Label790.Text = "766 - Assegni periodici corrisposti dal coniuge"
        Me.Label790.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label789
        '
        Me.Label789.BackColor = System.Drawing.Color.Transparent
        Me.Label789.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label789.Location = New System.Drawing.Point(680, 23)
        Me.Label789.Name = "Label789"
        Me.Label789.Size = New System.Drawing.Size(100, 28)
        Me.Label789.TabIndex = 8
        Me.Label789.Text = "765 - Altri redditi assimilati"
        Me.Label789.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label788
        '
        Me.Label788.BackColor = System.Drawing.Color.Transparent
        Me.Label788.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
