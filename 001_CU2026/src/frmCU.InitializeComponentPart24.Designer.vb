Partial Class frmCU
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart24()
        Me.txtDB001740.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001740.Size = New System.Drawing.Size(76, 20)
        Me.txtDB001740.TabIndex = 105
        '
        'Label891
        '
        Me.Label891.BackColor = System.Drawing.Color.Transparent
        Me.Label891.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label891.Location = New System.Drawing.Point(805, 80)
        Me.Label891.Name = "Label891"
        Me.Label891.Size = New System.Drawing.Size(69, 29)
        Me.Label891.TabIndex = 104
        Me.Label891.Text = "738 - Somma erogata"
        Me.Label891.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001738
        '
        Me.txtDB001738.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001738.Location = New System.Drawing.Point(805, 112)
        Me.txtDB001738.Name = "txtDB001738"
        Me.txtDB001738.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001738.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001738.Properties.CharacterCasing = CharacterCasing.Upper
        Me.txtDB001738.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001738.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001738.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001738.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001738.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001738.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        Me.txtDB001738.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001738.Properties.MaxLength = 11
        Me.txtDB001738.Properties.NullText = "0"
        Me.txtDB001738.Properties.NullValuePrompt = "0"
        Me.txtDB001738.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001738.Size = New System.Drawing.Size(68, 20)
        Me.txtDB001738.TabIndex = 103
        '
        'txtDB001736
        '
        Me.txtDB001736.EditValue = ""
        Me.txtDB001736.Location = New System.Drawing.Point(637, 111)
        Me.txtDB001736.Name = "txtDB001736"
        Me.txtDB001736.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001736.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDB001736.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.SimpleMaskManager))
        Me.txtDB001736.Properties.MaskSettings.Set("mask", "00/00/0000")
        Me.txtDB001736.Properties.MaxLength = 10
        Me.txtDB001736.Size = New System.Drawing.Size(92, 20)
        Me.txtDB001736.TabIndex = 102
        '
        'txtDB001735
        '
        Me.txtDB001735.EditValue = ""
        Me.txtDB001735.Location = New System.Drawing.Point(539, 111)
        Me.txtDB001735.Name = "txtDB001735"
        Me.txtDB001735.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001735.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDB001735.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.SimpleMaskManager))
        Me.txtDB001735.Properties.MaskSettings.Set("mask", "00/00/0000")
        Me.txtDB001735.Properties.MaxLength = 10
        Me.txtDB001735.Size = New System.Drawing.Size(92, 20)
        Me.txtDB001735.TabIndex = 100
        '
        'Label947
        '
        Me.Label947.BackColor = System.Drawing.Color.Transparent
        Me.Label947.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label947.Location = New System.Drawing.Point(637, 93)
        Me.Label947.Name = "Label947"
        Me.Label947.Size = New System.Drawing.Size(92, 15)
        Me.Label947.TabIndex = 101
        Me.Label947.Text = "736 - Data fine"
        Me.Label947.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label948
        '
        Me.Label948.BackColor = System.Drawing.Color.Transparent
        Me.Label948.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label948.Location = New System.Drawing.Point(536, 93)
        Me.Label948.Name = "Label948"
        Me.Label948.Size = New System.Drawing.Size(95, 15)
        Me.Label948.TabIndex = 99
        Me.Label948.Text = "735 - Data di inizio"
        Me.Label948.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label949
        '
        Me.Label949.BackColor = System.Drawing.Color.Transparent
        Me.Label949.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label949.Location = New System.Drawing.Point(442, 80)
        Me.Label949.Name = "Label949"
        Me.Label949.Size = New System.Drawing.Size(88, 30)
        Me.Label949.TabIndex = 98
        Me.Label949.Text = "734 - Gg lavoro dipendente"
        Me.Label949.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001734
        '
        Me.txtDB001734.EditValue = "0"
        Me.txtDB001734.Location = New System.Drawing.Point(451, 112)
        Me.txtDB001734.Name = "txtDB001734"
        Me.txtDB001734.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001734.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDB001734.Properties.CharacterCasing = CharacterCasing.Upper
        Me.txtDB001734.Properties.MaxLength = 6
        Me.txtDB001734.Properties.NullText = "0"
        Me.txtDB001734.Properties.NullValuePrompt = "0"
        Me.txtDB001734.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001734.Size = New System.Drawing.Size(60, 20)
        Me.txtDB001734.TabIndex = 97
        '
        'Label950
        '
        Me.Label950.BackColor = System.Drawing.Color.Transparent
        Me.Label950.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label950.Location = New System.Drawing.Point(258, 80)
        Me.Label950.Name = "Label950"
        Me.Label950.Size = New System.Drawing.Size(178, 30)
        Me.Label950.TabIndex = 96
        Me.Label950.Text = "733 - Reddito lavoro sportivo dilettanistico (art. 49, c. 1 del TUIR)"
        Me.Label950.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001733
        '
        Me.txtDB001733.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001733.Location = New System.Drawing.Point(310, 111)
        Me.txtDB001733.Name = "txtDB001733"
        Me.txtDB001733.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001733.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001733.Properties.CharacterCasing = CharacterCasing.Upper
        Me.txtDB001733.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001733.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001733.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001733.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001733.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001733.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        Me.txtDB001733.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001733.Properties.MaxLength = 11
        Me.txtDB001733.Properties.NullText = "0"
        Me.txtDB001733.Properties.NullValuePrompt = "0"
        Me.txtDB001733.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001733.Size = New System.Drawing.Size(76, 20)
        Me.txtDB001733.TabIndex = 95
        '
        'Label951
        '
        Me.Label951.BackColor = System.Drawing.Color.Transparent
        Me.Label951.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label951.Location = New System.Drawing.Point(72, 80)
        Me.Label951.Name = "Label951"
        Me.Label951.Size = New System.Drawing.Size(180, 30)
        Me.Label951.TabIndex = 94
        Me.Label951.Text = "732 - Reddito di lavoro dipendente (art. 49, c. 1 del TUIR)"
        Me.Label951.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001732
        '
        Me.txtDB001732.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001732.Location = New System.Drawing.Point(108, 113)
        Me.txtDB001732.Name = "txtDB001732"
        Me.txtDB001732.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001732.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001732.Properties.CharacterCasing = CharacterCasing.Upper
        Me.txtDB001732.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001732.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001732.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001732.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001732.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001732.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        Me.txtDB001732.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001732.Properties.MaxLength = 11
        Me.txtDB001732.Properties.NullText = "0"
        Me.txtDB001732.Properties.NullValuePrompt = "0"
        Me.txtDB001732.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001732.Size = New System.Drawing.Size(74, 20)
        Me.txtDB001732.TabIndex = 93
        '
        'cmbDB001731
        '
        Me.cmbDB001731.Location = New System.Drawing.Point(5, 115)
        Me.cmbDB001731.Name = "cmbDB001731"
        Me.cmbDB001731.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbDB001731.Size = New System.Drawing.Size(53, 20)
        Me.cmbDB001731.TabIndex = 92
        '
        'Label946
        '
        Me.Label946.Location = New System.Drawing.Point(5, 80)
        Me.Label946.Name = "Label946"
        Me.Label946.Size = New System.Drawing.Size(51, 32)
        Me.Label946.TabIndex = 91
        Me.Label946.Text = "731 - Tipologia"
        '
        'Label945
        '
        Me.Label945.BackColor = System.Drawing.Color.Transparent
        Me.Label945.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label945.Location = New System.Drawing.Point(879, 23)
        Me.Label945.Name = "Label945"
        Me.Label945.Size = New System.Drawing.Size(69, 28)
        Me.Label945.TabIndex = 90
        Me.Label945.Text = "726 - Somma non erogata"
        Me.Label945.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001726
        '
        Me.txtDB001726.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001726.Location = New System.Drawing.Point(882, 57)
        Me.txtDB001726.Name = "txtDB001726"
        Me.txtDB001726.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001726.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001726.Properties.CharacterCasing = CharacterCasing.Upper
        Me.txtDB001726.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001726.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001726.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001726.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001726.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001726.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        Me.txtDB001726.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001726.Properties.MaxLength = 11
        Me.txtDB001726.Properties.NullText = "0"
        Me.txtDB001726.Properties.NullValuePrompt = "0"
        Me.txtDB001726.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001726.Size = New System.Drawing.Size(68, 20)
        Me.txtDB001726.TabIndex = 89
        '
        'cmbDB001724
        '
        Me.cmbDB001724.Location = New System.Drawing.Point(735, 57)
        Me.cmbDB001724.Name = "cmbDB001724"
        Me.cmbDB001724.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbDB001724.Size = New System.Drawing.Size(53, 20)
        Me.cmbDB001724.TabIndex = 88
        '
        'Label944
        '
        Me.Label944.AutoSize = True
        Me.Label944.Location = New System.Drawing.Point(732, 38)
        Me.Label944.Name = "Label944"
        Me.Label944.Size = New System.Drawing.Size(67, 13)
        Me.Label944.TabIndex = 87
        Me.Label944.Text = "724 - Codice"
        '
        'txtDB001723
        '
        Me.txtDB001723.EditValue = ""
        Me.txtDB001723.Location = New System.Drawing.Point(637, 57)
        Me.txtDB001723.Name = "txtDB001723"
        Me.txtDB001723.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001723.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDB001723.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.SimpleMaskManager))
        Me.txtDB001723.Properties.MaskSettings.Set("mask", "00/00/0000")
        Me.txtDB001723.Properties.MaxLength = 10
        Me.txtDB001723.Size = New System.Drawing.Size(92, 20)
        Me.txtDB001723.TabIndex = 86
        '
        'txtDB001722
        '
        Me.txtDB001722.EditValue = ""
        Me.txtDB001722.Location = New System.Drawing.Point(539, 57)
        Me.txtDB001722.Name = "txtDB001722"
        Me.txtDB001722.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001722.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDB001722.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.SimpleMaskManager))
        Me.txtDB001722.Properties.MaskSettings.Set("mask", "00/00/0000")
        Me.txtDB001722.Properties.MaxLength = 10
        Me.txtDB001722.Size = New System.Drawing.Size(92, 20)
        Me.txtDB001722.TabIndex = 84
        '
        'Label942
        '
        Me.Label942.BackColor = System.Drawing.Color.Transparent
        Me.Label942.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label942.Location = New System.Drawing.Point(637, 39)
        Me.Label942.Name = "Label942"
        Me.Label942.Size = New System.Drawing.Size(92, 15)
        Me.Label942.TabIndex = 85
        Me.Label942.Text = "723 - Data fine"
        Me.Label942.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label943
        '
        Me.Label943.BackColor = System.Drawing.Color.Transparent
        Me.Label943.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label943.Location = New System.Drawing.Point(536, 39)
        Me.Label943.Name = "Label943"
        Me.Label943.Size = New System.Drawing.Size(95, 15)
        Me.Label943.TabIndex = 83
        Me.Label943.Text = "722 - Data di inizio"
        Me.Label943.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label941
        '
        Me.Label941.BackColor = System.Drawing.Color.Transparent
        Me.Label941.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label941.Location = New System.Drawing.Point(445, 23)
        Me.Label941.Name = "Label941"
        Me.Label941.Size = New System.Drawing.Size(85, 31)
        Me.Label941.TabIndex = 37
        Me.Label941.Text = "721 - Gg lavoro dipendente"
        Me.Label941.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001721
        '
        Me.txtDB001721.EditValue = "0"
        Me.txtDB001721.Location = New System.Drawing.Point(451, 57)
        Me.txtDB001721.Name = "txtDB001721"
        Me.txtDB001721.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001721.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDB001721.Properties.CharacterCasing = CharacterCasing.Upper
        Me.txtDB001721.Properties.MaxLength = 6
        Me.txtDB001721.Properties.NullText = "0"
        Me.txtDB001721.Properties.NullValuePrompt = "0"
        Me.txtDB001721.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001721.Size = New System.Drawing.Size(60, 20)
        Me.txtDB001721.TabIndex = 36
        '
        'Label940
        '
        Me.Label940.BackColor = System.Drawing.Color.Transparent
        Me.Label940.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label940.Location = New System.Drawing.Point(258, 23)
        Me.Label940.Name = "Label940"
        Me.Label940.Size = New System.Drawing.Size(175, 31)
        Me.Label940.TabIndex = 35
        Me.Label940.Text = "720 - Reddito lavoro sportivo dilettanistico (art. 49, c. 1 del TUIR)"
        Me.Label940.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001720
        '
        Me.txtDB001720.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001720.Location = New System.Drawing.Point(310, 57)
        Me.txtDB001720.Name = "txtDB001720"
        Me.txtDB001720.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001720.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001720.Properties.CharacterCasing = CharacterCasing.Upper
        Me.txtDB001720.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001720.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001720.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001720.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001720.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001720.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        Me.txtDB001720.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001720.Properties.MaxLength = 11
        Me.txtDB001720.Properties.NullText = "0"
        Me.txtDB001720.Properties.NullValuePrompt = "0"
        Me.txtDB001720.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001720.Size = New System.Drawing.Size(76, 20)
        Me.txtDB001720.TabIndex = 34
        '
        'Label939
        '
        Me.Label939.BackColor = System.Drawing.Color.Transparent
        Me.Label939.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label939.Location = New System.Drawing.Point(72, 23)
        Me.Label939.Name = "Label939"
        Me.Label939.Size = New System.Drawing.Size(180, 31)
        Me.Label939.TabIndex = 33
        Me.Label939.Text = "719 - Reddito di lavoro dipendente (art. 49, c. 1 del TUIR)"
        Me.Label939.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001719
        '
        Me.txtDB001719.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001719.Location = New System.Drawing.Point(108, 57)
        Me.txtDB001719.Name = "txtDB001719"
        Me.txtDB001719.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001719.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001719.Properties.CharacterCasing = CharacterCasing.Upper
        Me.txtDB001719.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001719.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001719.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001719.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001719.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001719.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        Me.txtDB001719.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001719.Properties.MaxLength = 11
        Me.txtDB001719.Properties.NullText = "0"
        Me.txtDB001719.Properties.NullValuePrompt = "0"
        Me.txtDB001719.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001719.Size = New System.Drawing.Size(74, 20)
        Me.txtDB001719.TabIndex = 32
        '
        'cmbDB001718
        '
        Me.cmbDB001718.Location = New System.Drawing.Point(3, 57)
        Me.cmbDB001718.Name = "cmbDB001718"
        Me.cmbDB001718.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbDB001718.Size = New System.Drawing.Size(53, 20)
        Me.cmbDB001718.TabIndex = 31
        '
        'Label938
        '
        Me.Label938.Location = New System.Drawing.Point(5, 23)
        Me.Label938.Name = "Label938"
        Me.Label938.Size = New System.Drawing.Size(51, 31)
        Me.Label938.TabIndex = 30
        Me.Label938.Text = "718 - Tipologia"
        '
        'txtDB001741
        '
        Me.txtDB001741.Location = New System.Drawing.Point(1060, 112)
        Me.txtDB001741.Name = "txtDB001741"
        Me.txtDB001741.Properties.CharacterCasing = CharacterCasing.Upper
        Me.txtDB001741.Properties.MaxLength = 16
        Me.txtDB001741.Size = New System.Drawing.Size(160, 20)
        Me.txtDB001741.TabIndex = 29
        '
        'Label895
        '
        Me.Label895.AutoSize = True
        Me.Label895.Location = New System.Drawing.Point(1061, 96)
        Me.Label895.Name = "Label895"
        Me.Label895.Size = New System.Drawing.Size(162, 13)
        Me.Label895.TabIndex = 28
        Me.Label895.Text = "741 - Codice fiscale del sostituto"
        '
        'Label893
        '
        Me.Label893.BackColor = System.Drawing.Color.Transparent
        Me.Label893.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label893.Location = New System.Drawing.Point(1061, 23)
        Me.Label893.Name = "Label893"
        Me.Label893.Size = New System.Drawing.Size(110, 28)
        Me.Label893.TabIndex = 23
        Me.Label893.Text = "728 - Somma rec. succ. le op. di cong."
        Me.Label893.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001728
        '
        Me.txtDB001728.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001728.Location = New System.Drawing.Point(1080, 57)
        Me.txtDB001728.Name = "txtDB001728"
        Me.txtDB001728.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001728.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001728.Properties.CharacterCasing = CharacterCasing.Upper
        Me.txtDB001728.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001728.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001728.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001728.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001728.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001728.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        Me.txtDB001728.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001728.Properties.MaxLength = 11
        Me.txtDB001728.Properties.NullText = "0"
        Me.txtDB001728.Properties.NullValuePrompt = "0"
        Me.txtDB001728.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001728.Size = New System.Drawing.Size(76, 20)
        Me.txtDB001728.TabIndex = 22
        '
        'Label890
        '
        Me.Label890.BackColor = System.Drawing.Color.Transparent
        Me.Label890.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label890.Location = New System.Drawing.Point(948, 23)
        Me.Label890.Name = "Label890"
        Me.Label890.Size = New System.Drawing.Size(107, 28)
        Me.Label890.TabIndex = 19
        Me.Label890.Text = "727 - Somma rec. entro le op. di cong."
        Me.Label890.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001727
        '
        Me.txtDB001727.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001727.Location = New System.Drawing.Point(968, 57)
        Me.txtDB001727.Name = "txtDB001727"
        Me.txtDB001727.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001727.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001727.Properties.CharacterCasing = CharacterCasing.Upper
        Me.txtDB001727.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001727.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001727.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001727.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001727.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001727.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        Me.txtDB001727.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001727.Properties.MaxLength = 11
        Me.txtDB001727.Properties.NullText = "0"
        Me.txtDB001727.Properties.NullValuePrompt = "0"
        Me.txtDB001727.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001727.Size = New System.Drawing.Size(76, 20)
        Me.txtDB001727.TabIndex = 18
        '
        'Label889
        '
        Me.Label889.BackColor = System.Drawing.Color.Transparent
        Me.Label889.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label889.Location = New System.Drawing.Point(802, 23)
        Me.Label889.Name = "Label889"
        Me.Label889.Size = New System.Drawing.Size(69, 28)
        Me.Label889.TabIndex = 17
        Me.Label889.Text = "725 - Somma erogata"
        Me.Label889.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001725
        '
        Me.txtDB001725.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001725.Location = New System.Drawing.Point(803, 57)
        Me.txtDB001725.Name = "txtDB001725"
        Me.txtDB001725.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001725.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001725.Properties.CharacterCasing = CharacterCasing.Upper
        Me.txtDB001725.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001725.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001725.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001725.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001725.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001725.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        Me.txtDB001725.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001725.Properties.MaxLength = 11
        Me.txtDB001725.Properties.NullText = "0"
        Me.txtDB001725.Properties.NullValuePrompt = "0"
        Me.txtDB001725.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001725.Size = New System.Drawing.Size(68, 20)
        Me.txtDB001725.TabIndex = 16
        '
        'GroupControl68
        '
        Me.GroupControl68.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl68.Controls.Add(Me.Label955)
        Me.GroupControl68.Controls.Add(Me.txtDB001789)
        Me.GroupControl68.Controls.Add(Me.txtDB001788)
        Me.GroupControl68.Controls.Add(Me.chkDB001790)
        Me.GroupControl68.Controls.Add(Me.Label952)
        Me.GroupControl68.Controls.Add(Me.Label953)
        Me.GroupControl68.Controls.Add(Me.Label954)
        Me.GroupControl68.Controls.Add(Me.txtDB001787)
        Me.GroupControl68.Controls.Add(Me.txtDB001786)
        Me.GroupControl68.Controls.Add(Me.txtDB001785)
        Me.GroupControl68.Controls.Add(Me.txtDB001784)
        Me.GroupControl68.Controls.Add(Me.txtDB001783)
        Me.GroupControl68.Controls.Add(Me.txtDB001782)
        Me.GroupControl68.Controls.Add(Me.txtDB001781)
        Me.GroupControl68.Controls.Add(Me.Label219)
        Me.GroupControl68.Controls.Add(Me.Label235)
        Me.GroupControl68.Controls.Add(Me.Label842)
        Me.GroupControl68.Controls.Add(Me.Label843)
        Me.GroupControl68.Controls.Add(Me.Label857)
        Me.GroupControl68.Controls.Add(Me.Label858)
        Me.GroupControl68.Location = New System.Drawing.Point(2, 383)
        Me.GroupControl68.Name = "GroupControl68"
        Me.GroupControl68.Size = New System.Drawing.Size(1239, 132)
        Me.GroupControl68.TabIndex = 3
        Me.GroupControl68.Text = "REDDITI LAVORO SPORTIVO"
        '
        'Label955
        '
        Me.Label955.BackColor = System.Drawing.Color.Transparent
        Me.Label955.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label955.Location = New System.Drawing.Point(794, 61)
        Me.Label955.Name = "Label955"
        Me.Label955.Size = New System.Drawing.Size(200, 28)
        Me.Label955.TabIndex = 91
        Me.Label955.Text = "RAPPORTO DI LAVORO SPORTIVO"
        Me.Label955.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001789
        '
        Me.txtDB001789.EditValue = ""
        Me.txtDB001789.Location = New System.Drawing.Point(976, 107)
        Me.txtDB001789.Name = "txtDB001789"
        Me.txtDB001789.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001789.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDB001789.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.SimpleMaskManager))
        Me.txtDB001789.Properties.MaskSettings.Set("mask", "00/00/0000")
        Me.txtDB001789.Properties.MaxLength = 10
        Me.txtDB001789.Size = New System.Drawing.Size(92, 20)
        Me.txtDB001789.TabIndex = 89
        '
        'txtDB001788
        '
        Me.txtDB001788.EditValue = ""
        Me.txtDB001788.Location = New System.Drawing.Point(865, 107)
        Me.txtDB001788.Name = "txtDB001788"
        Me.txtDB001788.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001788.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDB001788.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.SimpleMaskManager))
        Me.txtDB001788.Properties.MaskSettings.Set("mask", "00/00/0000")
        Me.txtDB001788.Properties.MaxLength = 10
        Me.txtDB001788.Size = New System.Drawing.Size(92, 20)
        Me.txtDB001788.TabIndex = 87
        '
        'chkDB001790
        '
        Me.chkDB001790.Location = New System.Drawing.Point(1077, 107)
        Me.chkDB001790.Name = "chkDB001790"
        Me.chkDB001790.Properties.Caption = "790 - In forza al 31/12"
        Me.chkDB001790.Size = New System.Drawing.Size(147, 20)
        Me.chkDB001790.TabIndex = 90
        '
        'Label952
        '
        Me.Label952.BackColor = System.Drawing.Color.Transparent
        Me.Label952.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label952.Location = New System.Drawing.Point(963, 89)
        Me.Label952.Name = "Label952"
        Me.Label952.Size = New System.Drawing.Size(127, 15)
        Me.Label952.TabIndex = 88
        Me.Label952.Text = "789 - Data di cessazione"
        Me.Label952.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label953
        '
        Me.Label953.BackColor = System.Drawing.Color.Transparent
        Me.Label953.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label953.Location = New System.Drawing.Point(862, 89)
        Me.Label953.Name = "Label953"
        Me.Label953.Size = New System.Drawing.Size(95, 15)
        Me.Label953.TabIndex = 86
        Me.Label953.Text = "788 - Data di inizio"
        Me.Label953.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label954
        '
        Me.Label954.BackColor = System.Drawing.Color.Transparent
        Me.Label954.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label954.Location = New System.Drawing.Point(793, 89)
        Me.Label954.Name = "Label954"
        Me.Label954.Size = New System.Drawing.Size(63, 15)
        Me.Label954.TabIndex = 85
        Me.Label954.Text = "787 - Giorni"
        Me.Label954.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001787
        '
        Me.txtDB001787.EditValue = "0"
        Me.txtDB001787.Location = New System.Drawing.Point(796, 107)
        Me.txtDB001787.Name = "txtDB001787"
        Me.txtDB001787.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001787.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDB001787.Properties.CharacterCasing = CharacterCasing.Upper
        Me.txtDB001787.Properties.MaxLength = 6
        Me.txtDB001787.Properties.NullText = "0"
        Me.txtDB001787.Properties.NullValuePrompt = "0"
        Me.txtDB001787.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001787.Size = New System.Drawing.Size(60, 20)
        Me.txtDB001787.TabIndex = 84
        '
        'txtDB001786
        '
        Me.txtDB001786.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001786.Location = New System.Drawing.Point(600, 110)
        Me.txtDB001786.Name = "txtDB001786"
        Me.txtDB001786.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001786.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001786.Properties.CharacterCasing = CharacterCasing.Upper
        Me.txtDB001786.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001786.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001786.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001786.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001786.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001786.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        Me.txtDB001786.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001786.Properties.MaxLength = 11
        Me.txtDB001786.Properties.NullText = "0"
        Me.txtDB001786.Properties.NullValuePrompt = "0"
        Me.txtDB001786.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001786.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001786.TabIndex = 11
        '
        'txtDB001785
        '
        Me.txtDB001785.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001785.Location = New System.Drawing.Point(336, 110)
        Me.txtDB001785.Name = "txtDB001785"
        Me.txtDB001785.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001785.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001785.Properties.CharacterCasing = CharacterCasing.Upper
        Me.txtDB001785.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001785.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001785.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001785.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001785.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001785.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        Me.txtDB001785.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001785.Properties.MaxLength = 11
        Me.txtDB001785.Properties.NullText = "0"
        Me.txtDB001785.Properties.NullValuePrompt = "0"
        Me.txtDB001785.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001785.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001785.TabIndex = 9
        '
        'txtDB001784
        '
        Me.txtDB001784.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001784.Location = New System.Drawing.Point(61, 110)
        Me.txtDB001784.Name = "txtDB001784"
        Me.txtDB001784.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001784.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001784.Properties.CharacterCasing = CharacterCasing.Upper
        Me.txtDB001784.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001784.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001784.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001784.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001784.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001784.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        Me.txtDB001784.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001784.Properties.MaxLength = 11
        Me.txtDB001784.Properties.NullText = "0"
        Me.txtDB001784.Properties.NullValuePrompt = "0"
        Me.txtDB001784.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001784.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001784.TabIndex = 7
        '
        'txtDB001783
        '
        Me.txtDB001783.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001783.Location = New System.Drawing.Point(601, 54)
        Me.txtDB001783.Name = "txtDB001783"
        Me.txtDB001783.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001783.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001783.Properties.CharacterCasing = CharacterCasing.Upper
        Me.txtDB001783.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001783.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001783.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001783.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001783.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001783.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        Me.txtDB001783.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001783.Properties.MaxLength = 11
        Me.txtDB001783.Properties.NullText = "0"
        Me.txtDB001783.Properties.NullValuePrompt = "0"
        Me.txtDB001783.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001783.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001783.TabIndex = 5
        '
        'txtDB001782
        '
        Me.txtDB001782.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001782.Location = New System.Drawing.Point(337, 54)
        Me.txtDB001782.Name = "txtDB001782"
        Me.txtDB001782.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001782.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001782.Properties.CharacterCasing = CharacterCasing.Upper
        Me.txtDB001782.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001782.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001782.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001782.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001782.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
    End Sub

End Class
