Partial Class frmCU
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart14()
        Me.GroupControl17.Controls.Add(Me.txtDB001439)
        Me.GroupControl17.Controls.Add(Me.txtDB001438)
        Me.GroupControl17.Controls.Add(Me.txtDB001437)
        Me.GroupControl17.Controls.Add(Me.cmbDB001436)
        Me.GroupControl17.Controls.Add(Me.txtDB001435)
        Me.GroupControl17.Controls.Add(Me.cmbDB001434)
        Me.GroupControl17.Controls.Add(Me.txtDB001433)
        Me.GroupControl17.Controls.Add(Me.cmbDB001432)
        Me.GroupControl17.Controls.Add(Me.txtDB001431)
        Me.GroupControl17.Controls.Add(Me.Label415)
        Me.GroupControl17.Controls.Add(Me.Label414)
        Me.GroupControl17.Controls.Add(Me.Label413)
        Me.GroupControl17.Controls.Add(Me.Label411)
        Me.GroupControl17.Controls.Add(Me.Label412)
        Me.GroupControl17.Controls.Add(Me.Label409)
        Me.GroupControl17.Controls.Add(Me.Label410)
        Me.GroupControl17.Controls.Add(Me.Label408)
        Me.GroupControl17.Controls.Add(Me.Label367)
        Me.GroupControl17.Controls.Add(Me.Label366)
        Me.GroupControl17.Controls.Add(Me.Label140)
        Me.GroupControl17.Controls.Add(Me.Label139)
        Me.GroupControl17.Controls.Add(Me.Label138)
        Me.GroupControl17.Controls.Add(Me.Label137)
        Me.GroupControl17.Location = New System.Drawing.Point(3, 301)
        Me.GroupControl17.Name = "GroupControl17"
        Me.GroupControl17.Size = New System.Drawing.Size(1231, 202)
        Me.GroupControl17.TabIndex = 1
        Me.GroupControl17.Text = "ONERI DEDUCIBILI"
        '
        'chkDB001444
        '
        Me.chkDB001444.Location = New System.Drawing.Point(206, 171)
        Me.chkDB001444.Name = "chkDB001444"
        Me.chkDB001444.Properties.Caption = "444 - Assicurazioni sanitarie"
        Me.chkDB001444.Size = New System.Drawing.Size(183, 20)
        Me.chkDB001444.TabIndex = 27
        '
        'txtDB001443
        '
        Me.txtDB001443.Location = New System.Drawing.Point(29, 171)
        Me.txtDB001443.Name = "txtDB001443"
        Me.txtDB001443.Properties.CharacterCasing = CharacterCasing.Upper
        Me.txtDB001443.Properties.MaxLength = 16
        Me.txtDB001443.Size = New System.Drawing.Size(160, 20)
        Me.txtDB001443.TabIndex = 26
        '
        'txtDB001442
        '
        Me.txtDB001442.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001442.Location = New System.Drawing.Point(629, 132)
        Me.txtDB001442.Name = "txtDB001442"
        Me.txtDB001442.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001442.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001442.Properties.CharacterCasing = CharacterCasing.Upper
        Me.txtDB001442.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001442.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001442.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001442.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001442.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001442.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001442.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001442.Properties.MaxLength = 11
        Me.txtDB001442.Properties.NullText = "0"
        Me.txtDB001442.Properties.NullValuePrompt = "0"
        Me.txtDB001442.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001442.Size = New System.Drawing.Size(150, 20)
        Me.txtDB001442.TabIndex = 24
        '
        'txtDB001441
        '
        Me.txtDB001441.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001441.Location = New System.Drawing.Point(473, 132)
        Me.txtDB001441.Name = "txtDB001441"
        Me.txtDB001441.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001441.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001441.Properties.CharacterCasing = CharacterCasing.Upper
        Me.txtDB001441.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001441.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001441.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001441.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001441.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001441.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001441.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001441.Properties.MaxLength = 11
        Me.txtDB001441.Properties.NullText = "0"
        Me.txtDB001441.Properties.NullValuePrompt = "0"
        Me.txtDB001441.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001441.Size = New System.Drawing.Size(150, 20)
        Me.txtDB001441.TabIndex = 22
        '
        'txtDB001440
        '
        Me.txtDB001440.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001440.Location = New System.Drawing.Point(317, 132)
        Me.txtDB001440.Name = "txtDB001440"
        Me.txtDB001440.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001440.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001440.Properties.CharacterCasing = CharacterCasing.Upper
        Me.txtDB001440.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001440.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001440.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001440.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001440.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001440.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001440.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001440.Properties.MaxLength = 11
        Me.txtDB001440.Properties.NullText = "0"
        Me.txtDB001440.Properties.NullValuePrompt = "0"
        Me.txtDB001440.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001440.Size = New System.Drawing.Size(150, 20)
        Me.txtDB001440.TabIndex = 20
        '
        'txtDB001439
        '
        Me.txtDB001439.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001439.Location = New System.Drawing.Point(161, 132)
        Me.txtDB001439.Name = "txtDB001439"
        Me.txtDB001439.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001439.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001439.Properties.CharacterCasing = CharacterCasing.Upper
        Me.txtDB001439.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001439.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001439.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001439.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001439.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001439.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001439.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001439.Properties.MaxLength = 11
        Me.txtDB001439.Properties.NullText = "0"
        Me.txtDB001439.Properties.NullValuePrompt = "0"
        Me.txtDB001439.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001439.Size = New System.Drawing.Size(150, 20)
        Me.txtDB001439.TabIndex = 18
        '
        'txtDB001438
        '
        Me.txtDB001438.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001438.Location = New System.Drawing.Point(5, 132)
        Me.txtDB001438.Name = "txtDB001438"
        Me.txtDB001438.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001438.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001438.Properties.CharacterCasing = CharacterCasing.Upper
        Me.txtDB001438.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001438.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001438.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001438.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001438.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001438.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001438.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001438.Properties.MaxLength = 11
        Me.txtDB001438.Properties.NullText = "0"
        Me.txtDB001438.Properties.NullValuePrompt = "0"
        Me.txtDB001438.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001438.Size = New System.Drawing.Size(150, 20)
        Me.txtDB001438.TabIndex = 16
        '
        'txtDB001437
        '
        Me.txtDB001437.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001437.Location = New System.Drawing.Point(745, 62)
        Me.txtDB001437.Name = "txtDB001437"
        Me.txtDB001437.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001437.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001437.Properties.CharacterCasing = CharacterCasing.Upper
        Me.txtDB001437.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001437.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001437.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001437.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001437.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001437.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001437.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001437.Properties.MaxLength = 11
        Me.txtDB001437.Properties.NullText = "0"
        Me.txtDB001437.Properties.NullValuePrompt = "0"
        Me.txtDB001437.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001437.Size = New System.Drawing.Size(81, 20)
        Me.txtDB001437.TabIndex = 14
        '
        'cmbDB001436
        '
        Me.cmbDB001436.Location = New System.Drawing.Point(644, 62)
        Me.cmbDB001436.Name = "cmbDB001436"
        Me.cmbDB001436.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
        Me.cmbDB001436.Size = New System.Drawing.Size(95, 20)
        Me.cmbDB001436.TabIndex = 12
        '
        'txtDB001435
        '
        Me.txtDB001435.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001435.Location = New System.Drawing.Point(557, 62)
        Me.txtDB001435.Name = "txtDB001435"
        Me.txtDB001435.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001435.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001435.Properties.CharacterCasing = CharacterCasing.Upper
        Me.txtDB001435.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001435.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001435.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001435.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001435.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001435.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001435.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001435.Properties.MaxLength = 11
        Me.txtDB001435.Properties.NullText = "0"
        Me.txtDB001435.Properties.NullValuePrompt = "0"
        Me.txtDB001435.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001435.Size = New System.Drawing.Size(81, 20)
        Me.txtDB001435.TabIndex = 10
        '
        'cmbDB001434
        '
        Me.cmbDB001434.Location = New System.Drawing.Point(456, 62)
        Me.cmbDB001434.Name = "cmbDB001434"
        Me.cmbDB001434.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
        Me.cmbDB001434.Size = New System.Drawing.Size(95, 20)
        Me.cmbDB001434.TabIndex = 8
        '
        'txtDB001433
        '
        Me.txtDB001433.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001433.Location = New System.Drawing.Point(369, 61)
        Me.txtDB001433.Name = "txtDB001433"
        Me.txtDB001433.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001433.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001433.Properties.CharacterCasing = CharacterCasing.Upper
        Me.txtDB001433.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001433.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001433.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001433.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001433.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001433.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001433.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001433.Properties.MaxLength = 11
        Me.txtDB001433.Properties.NullText = "0"
        Me.txtDB001433.Properties.NullValuePrompt = "0"
        Me.txtDB001433.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001433.Size = New System.Drawing.Size(81, 20)
        Me.txtDB001433.TabIndex = 6
        '
        'cmbDB001432
        '
        Me.cmbDB001432.Location = New System.Drawing.Point(268, 61)
        Me.cmbDB001432.Name = "cmbDB001432"
        Me.cmbDB001432.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
        Me.cmbDB001432.Size = New System.Drawing.Size(95, 20)
        Me.cmbDB001432.TabIndex = 4
        '
        'txtDB001431
        '
        Me.txtDB001431.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001431.Location = New System.Drawing.Point(5, 65)
        Me.txtDB001431.Name = "txtDB001431"
        Me.txtDB001431.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001431.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001431.Properties.CharacterCasing = CharacterCasing.Upper
        Me.txtDB001431.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001431.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001431.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001431.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001431.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001431.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001431.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001431.Properties.MaxLength = 11
        Me.txtDB001431.Properties.NullText = "0"
        Me.txtDB001431.Properties.NullValuePrompt = "0"
        Me.txtDB001431.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001431.Size = New System.Drawing.Size(150, 20)
        Me.txtDB001431.TabIndex = 1
        '
        'Label415
        '
        Me.Label415.AutoSize = True
        Me.Label415.Location = New System.Drawing.Point(15, 155)
        Me.Label415.Name = "Label415"
        Me.Label415.Size = New System.Drawing.Size(185, 13)
        Me.Label415.TabIndex = 25
        Me.Label415.Text = "443 - Codice fiscale degli enti o casse"
        '
        'Label414
        '
        Me.Label414.BackColor = System.Drawing.Color.Transparent
        Me.Label414.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label414.Location = New System.Drawing.Point(170, 99)
        Me.Label414.Name = "Label414"
        Me.Label414.Size = New System.Drawing.Size(152, 34)
        Me.Label414.TabIndex = 17
        Me.Label414.Text = "439 - Residuo anno precedente"
        Me.Label414.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label413
        '
        Me.Label413.BackColor = System.Drawing.Color.Transparent
        Me.Label413.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label413.Location = New System.Drawing.Point(15, 99)
        Me.Label413.Name = "Label413"
        Me.Label413.Size = New System.Drawing.Size(152, 34)
        Me.Label413.TabIndex = 15
        Me.Label413.Text = "438 - Somme restituite nell'anno"
        Me.Label413.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label411
        '
        Me.Label411.BackColor = System.Drawing.Color.Transparent
        Me.Label411.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label411.Location = New System.Drawing.Point(753, 46)
        Me.Label411.Name = "Label411"
        Me.Label411.Size = New System.Drawing.Size(78, 13)
        Me.Label411.TabIndex = 13
        Me.Label411.Text = "437 - Importo"
        Me.Label411.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label412
        '
        Me.Label412.AutoSize = True
        Me.Label412.Location = New System.Drawing.Point(646, 46)
        Me.Label412.Name = "Label412"
        Me.Label412.Size = New System.Drawing.Size(98, 13)
        Me.Label412.TabIndex = 11
        Me.Label412.Text = "436 - Codice onere"
        '
        'Label409
        '
        Me.Label409.BackColor = System.Drawing.Color.Transparent
        Me.Label409.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label409.Location = New System.Drawing.Point(563, 46)
        Me.Label409.Name = "Label409"
        Me.Label409.Size = New System.Drawing.Size(78, 13)
        Me.Label409.TabIndex = 9
        Me.Label409.Text = "435 - Importo"
        Me.Label409.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label410
        '
        Me.Label410.AutoSize = True
        Me.Label410.Location = New System.Drawing.Point(456, 46)
        Me.Label410.Name = "Label410"
        Me.Label410.Size = New System.Drawing.Size(98, 13)
        Me.Label410.TabIndex = 7
        Me.Label410.Text = "434 - Codice onere"
        '
        'Label408
        '
        Me.Label408.BackColor = System.Drawing.Color.Transparent
        Me.Label408.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label408.Location = New System.Drawing.Point(365, 46)
        Me.Label408.Name = "Label408"
        Me.Label408.Size = New System.Drawing.Size(85, 13)
        Me.Label408.TabIndex = 5
        Me.Label408.Text = "433 - Importo"
        Me.Label408.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label367
        '
        Me.Label367.AutoSize = True
        Me.Label367.Location = New System.Drawing.Point(265, 46)
        Me.Label367.Name = "Label367"
        Me.Label367.Size = New System.Drawing.Size(98, 13)
        Me.Label367.TabIndex = 3
        Me.Label367.Text = "432 - Codice onere"
        '
        'Label366
        '
        Me.Label366.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label366.Location = New System.Drawing.Point(265, 23)
        Me.Label366.Name = "Label366"
        Me.Label366.Size = New System.Drawing.Size(566, 20)
        Me.Label366.TabIndex = 2
        Me.Label366.Text = "                                                                            ONERI DEDUCIBILI                                                                             "
        Me.Label366.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label140
        '
        Me.Label140.BackColor = System.Drawing.Color.Transparent
        Me.Label140.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label140.Location = New System.Drawing.Point(635, 84)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(152, 45)
        Me.Label140.TabIndex = 23
        Me.Label140.Text = "442 - Contributi versati a enti e casse aventi esclusivamente fini assistenziali n" & _
    "on dedotti"
        Me.Label140.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label139
        '
        Me.Label139.BackColor = System.Drawing.Color.Transparent
        Me.Label139.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label139.Location = New System.Drawing.Point(480, 84)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(152, 45)
        Me.Label139.TabIndex = 21
        Me.Label139.Text = "441 - Contributi versati a enti e casse aventi esclusivamente fini assistenziali d" & _
    "edotti"
        Me.Label139.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label138
        '
        Me.Label138.BackColor = System.Drawing.Color.Transparent
        Me.Label138.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label138.Location = New System.Drawing.Point(325, 84)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(152, 45)
        Me.Label138.TabIndex = 19
        Me.Label138.Text = "440 - Somme restituite non escluse dai redditi indicati nei punti 1, 2, 3, 4 e 5"
        Me.Label138.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label137
        '
        Me.Label137.BackColor = System.Drawing.Color.Transparent
        Me.Label137.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label137.Location = New System.Drawing.Point(4, 28)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(206, 34)
        Me.Label137.TabIndex = 0
        Me.Label137.Text = "431 - Totale oneri deducibili esclusi dai redditi indicati nei punti 1, 2, 3, 4 e " & _
    "5"
        Me.Label137.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiTabPageG6
        '
        Me.UiTabPageG6.Controls.Add(Me.GroupControl20)
        Me.UiTabPageG6.Controls.Add(Me.GroupControl19)
        Me.UiTabPageG6.Name = "UiTabPageG6"
        Me.UiTabPageG6.Size = New System.Drawing.Size(1244, 544)
        Me.UiTabPageG6.Text = "FISCALI pag.6"
        '
        'GroupControl20
        '
        Me.GroupControl20.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl20.Controls.Add(Me.txtDB001480)
        Me.GroupControl20.Controls.Add(Me.Label922)
        Me.GroupControl20.Controls.Add(Me.txtDB001476)
        Me.GroupControl20.Controls.Add(Me.Label921)
        Me.GroupControl20.Controls.Add(Me.txtDB001449)
        Me.GroupControl20.Controls.Add(Me.Label920)
        Me.GroupControl20.Controls.Add(Me.txtDB001454)
        Me.GroupControl20.Controls.Add(Me.Label885)
        Me.GroupControl20.Controls.Add(Me.txtDB001453)
        Me.GroupControl20.Controls.Add(Me.Label884)
        Me.GroupControl20.Controls.Add(Me.txtDB001452)
        Me.GroupControl20.Controls.Add(Me.Label883)
        Me.GroupControl20.Controls.Add(Me.txtDB001451)
        Me.GroupControl20.Controls.Add(Me.Label882)
        Me.GroupControl20.Controls.Add(Me.Label881)
        Me.GroupControl20.Controls.Add(Me.txtDB001479)
        Me.GroupControl20.Controls.Add(Me.Label845)
        Me.GroupControl20.Controls.Add(Me.txtDB001478)
        Me.GroupControl20.Controls.Add(Me.txtDB001477)
        Me.GroupControl20.Controls.Add(Me.Label101)
        Me.GroupControl20.Controls.Add(Me.chkDB001472)
        Me.GroupControl20.Controls.Add(Me.txtDB001466)
        Me.GroupControl20.Controls.Add(Me.cmbDB001473)
        Me.GroupControl20.Controls.Add(Me.cmbDB001464)
        Me.GroupControl20.Controls.Add(Me.cmbDB001462)
        Me.GroupControl20.Controls.Add(Me.txtDB001461)
        Me.GroupControl20.Controls.Add(Me.txtDB001458)
        Me.GroupControl20.Controls.Add(Me.txtDB001475)
        Me.GroupControl20.Controls.Add(Me.txtDB001474)
        Me.GroupControl20.Controls.Add(Me.txtDB001471)
        Me.GroupControl20.Controls.Add(Me.txtDB001470)
        Me.GroupControl20.Controls.Add(Me.txtDB001469)
        Me.GroupControl20.Controls.Add(Me.txtDB001468)
        Me.GroupControl20.Controls.Add(Me.txtDB001467)
        Me.GroupControl20.Controls.Add(Me.txtDB001465)
        Me.GroupControl20.Controls.Add(Me.txtDB001463)
        Me.GroupControl20.Controls.Add(Me.txtDB001459)
        Me.GroupControl20.Controls.Add(Me.txtDB001457)
        Me.GroupControl20.Controls.Add(Me.txtDB001456)
        Me.GroupControl20.Controls.Add(Me.txtDB001455)
        Me.GroupControl20.Controls.Add(Me.Label823)
        Me.GroupControl20.Controls.Add(Me.Label822)
        Me.GroupControl20.Controls.Add(Me.Label125)
        Me.GroupControl20.Controls.Add(Me.Label142)
        Me.GroupControl20.Controls.Add(Me.Label334)
        Me.GroupControl20.Controls.Add(Me.Label430)
        Me.GroupControl20.Controls.Add(Me.Label429)
        Me.GroupControl20.Controls.Add(Me.Label428)
        Me.GroupControl20.Controls.Add(Me.Label427)
        Me.GroupControl20.Controls.Add(Me.Label425)
        Me.GroupControl20.Controls.Add(Me.Label426)
        Me.GroupControl20.Controls.Add(Me.Label424)
        Me.GroupControl20.Controls.Add(Me.Label143)
        Me.GroupControl20.Controls.Add(Me.Label423)
        Me.GroupControl20.Controls.Add(Me.Label422)
        Me.GroupControl20.Controls.Add(Me.Label420)
        Me.GroupControl20.Controls.Add(Me.Label419)
        Me.GroupControl20.Controls.Add(Me.Label416)
        Me.GroupControl20.Controls.Add(Me.Label417)
        Me.GroupControl20.Controls.Add(Me.Label418)
        Me.GroupControl20.Controls.Add(Me.Label151)
        Me.GroupControl20.Controls.Add(Me.Label148)
        Me.GroupControl20.Controls.Add(Me.Label149)
        Me.GroupControl20.Location = New System.Drawing.Point(3, 3)
        Me.GroupControl20.Name = "GroupControl20"
        Me.GroupControl20.Size = New System.Drawing.Size(1231, 277)
        Me.GroupControl20.TabIndex = 0
        Me.GroupControl20.Text = "ALTRI DATI"
        '
        'txtDB001480
        '
        Me.txtDB001480.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001480.Location = New System.Drawing.Point(693, 253)
        Me.txtDB001480.Name = "txtDB001480"
        Me.txtDB001480.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001480.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001480.Properties.CharacterCasing = CharacterCasing.Upper
        Me.txtDB001480.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001480.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001480.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001480.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001480.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001480.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001480.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001480.Properties.MaxLength = 11
        Me.txtDB001480.Properties.NullText = "0"
        Me.txtDB001480.Properties.NullValuePrompt = "0"
        Me.txtDB001480.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001480.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001480.TabIndex = 65
        '
        'Label922
        '
        Me.Label922.BackColor = System.Drawing.Color.Transparent
        Me.Label922.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label922.Location = New System.Drawing.Point(681, 210)
        Me.Label922.Name = "Label922"
        Me.Label922.Size = New System.Drawing.Size(128, 40)
        Me.Label922.TabIndex = 64
        Me.Label922.Text = "480 - Compensi corrisposti agli addetti alle corse ippiche"
        Me.Label922.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001476
        '
        Me.txtDB001476.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001476.Location = New System.Drawing.Point(257, 252)
        Me.txtDB001476.Name = "txtDB001476"
        Me.txtDB001476.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001476.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001476.Properties.CharacterCasing = CharacterCasing.Upper
        Me.txtDB001476.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001476.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001476.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001476.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001476.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001476.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001476.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001476.Properties.MaxLength = 11
        Me.txtDB001476.Properties.NullText = "0"
        Me.txtDB001476.Properties.NullValuePrompt = "0"
        Me.txtDB001476.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001476.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001476.TabIndex = 63
        '
        'Label921
        '
        Me.Label921.BackColor = System.Drawing.Color.Transparent
        Me.Label921.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label921.Location = New System.Drawing.Point(257, 211)
        Me.Label921.Name = "Label921"
        Me.Label921.Size = New System.Drawing.Size(107, 39)
        Me.Label921.TabIndex = 62
        Me.Label921.Text = "476 - Walfare aziendale canoni e spese manutenzione"
        Me.Label921.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001449
        '
        Me.txtDB001449.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001449.Location = New System.Drawing.Point(7, 68)
        Me.txtDB001449.Name = "txtDB001449"
        Me.txtDB001449.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001449.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001449.Properties.CharacterCasing = CharacterCasing.Upper
        Me.txtDB001449.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001449.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001449.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001449.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001449.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001449.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001449.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001449.Properties.MaxLength = 11
        Me.txtDB001449.Properties.NullText = "0"
        Me.txtDB001449.Properties.NullValuePrompt = "0"
        Me.txtDB001449.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001449.Size = New System.Drawing.Size(84, 20)
        Me.txtDB001449.TabIndex = 61
        '
        'Label920
        '
        Me.Label920.BackColor = System.Drawing.Color.Transparent
        Me.Label920.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label920.Location = New System.Drawing.Point(4, 39)
        Me.Label920.Name = "Label920"
        Me.Label920.Size = New System.Drawing.Size(87, 26)
        Me.Label920.TabIndex = 60
        Me.Label920.Text = "449 - Reddito di riferimento"
        Me.Label920.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001454
        '
        Me.txtDB001454.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001454.Location = New System.Drawing.Point(363, 68)
        Me.txtDB001454.Name = "txtDB001454"
        Me.txtDB001454.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001454.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001454.Properties.CharacterCasing = CharacterCasing.Upper
        Me.txtDB001454.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001454.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001454.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001454.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001454.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001454.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001454.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001454.Properties.MaxLength = 11
        Me.txtDB001454.Properties.NullText = "0"
        Me.txtDB001454.Properties.NullValuePrompt = "0"
        Me.txtDB001454.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001454.Size = New System.Drawing.Size(84, 20)
        Me.txtDB001454.TabIndex = 59
        '
        'Label885
        '
        Me.Label885.BackColor = System.Drawing.Color.Transparent
        Me.Label885.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label885.Location = New System.Drawing.Point(360, 39)
        Me.Label885.Name = "Label885"
        Me.Label885.Size = New System.Drawing.Size(87, 26)
        Me.Label885.TabIndex = 58
        Me.Label885.Text = "454 - Acc. Add. com. Irpef 2026"
        Me.Label885.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001453
        '
        Me.txtDB001453.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001453.Location = New System.Drawing.Point(273, 68)
        Me.txtDB001453.Name = "txtDB001453"
        Me.txtDB001453.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001453.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001453.Properties.CharacterCasing = CharacterCasing.Upper
        Me.txtDB001453.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001453.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001453.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001453.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001453.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001453.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001453.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001453.Properties.MaxLength = 11
        Me.txtDB001453.Properties.NullText = "0"
        Me.txtDB001453.Properties.NullValuePrompt = "0"
        Me.txtDB001453.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001453.Size = New System.Drawing.Size(84, 20)
        Me.txtDB001453.TabIndex = 57
        '
        'Label884
        '
        Me.Label884.BackColor = System.Drawing.Color.Transparent
        Me.Label884.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label884.Location = New System.Drawing.Point(270, 39)
        Me.Label884.Name = "Label884"
        Me.Label884.Size = New System.Drawing.Size(87, 26)
        Me.Label884.TabIndex = 56
        Me.Label884.Text = "453 - Add. com. Irpef 2025"
        Me.Label884.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001452
        '
        Me.txtDB001452.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001452.Location = New System.Drawing.Point(186, 68)
        Me.txtDB001452.Name = "txtDB001452"
        Me.txtDB001452.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001452.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001452.Properties.CharacterCasing = CharacterCasing.Upper
        Me.txtDB001452.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001452.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001452.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001452.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001452.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001452.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001452.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001452.Properties.MaxLength = 11
        Me.txtDB001452.Properties.NullText = "0"
        Me.txtDB001452.Properties.NullValuePrompt = "0"
        Me.txtDB001452.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001452.Size = New System.Drawing.Size(84, 20)
        Me.txtDB001452.TabIndex = 55
        '
        'Label883
        '
        Me.Label883.BackColor = System.Drawing.Color.Transparent
        Me.Label883.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label883.Location = New System.Drawing.Point(183, 39)
        Me.Label883.Name = "Label883"
        Me.Label883.Size = New System.Drawing.Size(87, 26)
        Me.Label883.TabIndex = 54
        Me.Label883.Text = "452 - Add. reg. Irpef 2025"
        Me.Label883.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001451
        '
        Me.txtDB001451.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
    End Sub

End Class
