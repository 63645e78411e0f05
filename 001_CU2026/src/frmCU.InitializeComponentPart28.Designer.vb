Partial Class frmCU
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.                                                                                            
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart28()
        Me.Label664.Text = "29 - Contributo Gestione Credito dovuti"
        Me.Label664.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label256.BackColor = System.Drawing.Color.Transparent
        Me.Label256.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label256.Location = New System.Drawing.Point(168, 114)
        Me.Label256.Name = "Label256"
        Me.Label256.Size = New System.Drawing.Size(152, 15)
        Me.Label256.TabIndex = 102
        Me.Label256.Text = "24 - Imponibile TFR"
        Me.Label256.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label663.BackColor = System.Drawing.Color.Transparent
        Me.Label663.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label663.Location = New System.Drawing.Point(3, 155)
        Me.Label663.Name = "Label663"
        Me.Label663.Size = New System.Drawing.Size(163, 14)
        Me.Label663.TabIndex = 106
        Me.Label663.Text = "28 - Imponibile Gestione Credito"
        Me.Label663.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label257.BackColor = System.Drawing.Color.Transparent
        Me.Label257.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label257.Location = New System.Drawing.Point(3, 114)
        Me.Label257.Name = "Label257"
        Me.Label257.Size = New System.Drawing.Size(162, 15)
        Me.Label257.TabIndex = 101
        Me.Label257.Text = "23 - Contr. TFS a carico lav.tratt."
        Me.Label257.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label252.BackColor = System.Drawing.Color.Transparent
        Me.Label252.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label252.Location = New System.Drawing.Point(652, 73)
        Me.Label252.Name = "Label252"
        Me.Label252.Size = New System.Drawing.Size(152, 15)
        Me.Label252.TabIndex = 100
        Me.Label252.Text = "22 - Contributi TFS"
        Me.Label252.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label251.BackColor = System.Drawing.Color.Transparent
        Me.Label251.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label251.Location = New System.Drawing.Point(754, 34)
        Me.Label251.Name = "Label251"
        Me.Label251.Size = New System.Drawing.Size(71, 14)
        Me.Label251.TabIndex = 95
        Me.Label251.Text = "17 - Anno rif."
        Me.Label251.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label250
        '
        Me.Label250.Location = New System.Drawing.Point(514, 23)
        Me.Label250.Name = "Label250"
        Me.Label250.Size = New System.Drawing.Size(239, 24)
        Me.Label250.TabIndex = 94
        Me.Label250.Text = "Gest. Pens. - Prev. - Cred. - Enpdep  - Enam" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "      12             13          14      " &
    "       15           16"
        '
        'Label249
        '
        Me.Label249.AutoSize = True
        Me.Label249.Location = New System.Drawing.Point(354, 34)
        Me.Label249.Name = "Label249"
        Me.Label249.Size = New System.Drawing.Size(112, 13)
        Me.Label249.TabIndex = 93
        Me.Label249.Text = "11 - NoiPa dichiarante"
        '
        'Label248
        '
        Me.Label248.AutoSize = True
        Me.Label248.Location = New System.Drawing.Point(186, 34)
        Me.Label248.Name = "Label248"
        Me.Label248.Size = New System.Drawing.Size(126, 13)
        Me.Label248.TabIndex = 92
        Me.Label248.Text = "10 - Progressivo Azienda"
        '
        'Label247
        '
        Me.Label247.AutoSize = True
        Me.Label247.Location = New System.Drawing.Point(6, 34)
        Me.Label247.Name = "Label247"
        Me.Label247.Size = New System.Drawing.Size(160, 13)
        Me.Label247.TabIndex = 91
        Me.Label247.Text = "9 - Codice fiscale Amm./Azienda"
        '
        'Label240
        '
        Me.Label240.BackColor = System.Drawing.Color.Transparent
        Me.Label240.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label240.Location = New System.Drawing.Point(497, 73)
        Me.Label240.Name = "Label240"
        Me.Label240.Size = New System.Drawing.Size(152, 15)
        Me.Label240.TabIndex = 99
        Me.Label240.Text = "21 - Imponibili TFS"
        Me.Label240.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label241.BackColor = System.Drawing.Color.Transparent
        Me.Label241.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label241.Location = New System.Drawing.Point(330, 73)
        Me.Label241.Name = "Label241"
        Me.Label241.Size = New System.Drawing.Size(170, 15)
        Me.Label241.TabIndex = 98
        Me.Label241.Text = "20 - Contr.pens. a carico lav. tratt."
        Me.Label241.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label242.BackColor = System.Drawing.Color.Transparent
        Me.Label242.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label242.Location = New System.Drawing.Point(168, 73)
        Me.Label242.Name = "Label242"
        Me.Label242.Size = New System.Drawing.Size(152, 15)
        Me.Label242.TabIndex = 97
        Me.Label242.Text = "19 - Contr.  pensionistici dovuti"
        Me.Label242.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label243.BackColor = System.Drawing.Color.Transparent
        Me.Label243.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label243.Location = New System.Drawing.Point(3, 73)
        Me.Label243.Name = "Label243"
        Me.Label243.Size = New System.Drawing.Size(152, 15)
        Me.Label243.TabIndex = 96
        Me.Label243.Text = "18 - Imp. pensionistico"
        Me.Label243.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label672
        '
        Me.Label672.BackColor = System.Drawing.Color.Transparent
        Me.Label672.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label672.Location = New System.Drawing.Point(12, 291)
        Me.Label672.Name = "Label672"
        Me.Label672.Size = New System.Drawing.Size(404, 16)
        Me.Label672.TabIndex = 117
        Me.Label672.Text = "40 - Periodi retributivi soggetto denuncia"
        Me.Label672.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label246
        '
        Me.Label246.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label246.Location = New System.Drawing.Point(7, 236)
        Me.Label246.Name = "Label246"
        Me.Label246.Size = New System.Drawing.Size(505, 13)
        Me.Label246.TabIndex = 115
        Me.Label246.Text = "                         MESI PER I QUALI È STATA PRESENTATA LA DENUNCIA Uniemens" &
    "                         "
        Me.Label246.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'GroupControl36
        '
        Me.GroupControl36.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl36.Controls.Add(Me.chkDC001008_12)
        Me.GroupControl36.Controls.Add(Me.chkDC001008_11)
        Me.GroupControl36.Controls.Add(Me.chkDC001008_10)
        Me.GroupControl36.Controls.Add(Me.chkDC001008_9)
        Me.GroupControl36.Controls.Add(Me.chkDC001008_8)
        Me.GroupControl36.Controls.Add(Me.chkDC001008_7)
        Me.GroupControl36.Controls.Add(Me.chkDC001008_6)
        Me.GroupControl36.Controls.Add(Me.chkDC001008_5)
        Me.GroupControl36.Controls.Add(Me.chkDC001008_4)
        Me.GroupControl36.Controls.Add(Me.chkDC001008_3)
        Me.GroupControl36.Controls.Add(Me.chkDC001008_2)
        Me.GroupControl36.Controls.Add(Me.chkDC001008_1)
        Me.GroupControl36.Controls.Add(Me.chkDC001007)
        Me.GroupControl36.Controls.Add(Me.Label226)
        Me.GroupControl36.Controls.Add(Me.Label224)
        Me.GroupControl36.Controls.Add(Me.Label225)
        Me.GroupControl36.Location = New System.Drawing.Point(3, 67)
        Me.GroupControl36.Name = "GroupControl36"
        Me.GroupControl36.Size = New System.Drawing.Size(1238, 78)
        Me.GroupControl36.TabIndex = 13
        Me.GroupControl36.Text = "INPS - SEZIONE 1 LAVORATORI SUBORDINATI"
        '
        'chkDC001008_12
        '
        Me.chkDC001008_12.Location = New System.Drawing.Point(518, 51)
        Me.chkDC001008_12.Name = "chkDC001008_12"
        Me.chkDC001008_12.Properties.Caption = "D"
        Me.chkDC001008_12.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001008_12.TabIndex = 39
        '
        'chkDC001008_11
        '
        Me.chkDC001008_11.Location = New System.Drawing.Point(478, 51)
        Me.chkDC001008_11.Name = "chkDC001008_11"
        Me.chkDC001008_11.Properties.Caption = "N"
        Me.chkDC001008_11.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001008_11.TabIndex = 38
        '
        'chkDC001008_10
        '
        Me.chkDC001008_10.Location = New System.Drawing.Point(438, 51)
        Me.chkDC001008_10.Name = "chkDC001008_10"
        Me.chkDC001008_10.Properties.Caption = "O"
        Me.chkDC001008_10.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001008_10.TabIndex = 37
        '
        'chkDC001008_9
        '
        Me.chkDC001008_9.Location = New System.Drawing.Point(398, 51)
        Me.chkDC001008_9.Name = "chkDC001008_9"
        Me.chkDC001008_9.Properties.Caption = "S"
        Me.chkDC001008_9.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001008_9.TabIndex = 36
        '
        'chkDC001008_8
        '
        Me.chkDC001008_8.Location = New System.Drawing.Point(358, 51)
        Me.chkDC001008_8.Name = "chkDC001008_8"
        Me.chkDC001008_8.Properties.Caption = "A"
        Me.chkDC001008_8.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001008_8.TabIndex = 35
        '
        'chkDC001008_7
        '
        Me.chkDC001008_7.Location = New System.Drawing.Point(318, 51)
        Me.chkDC001008_7.Name = "chkDC001008_7"
        Me.chkDC001008_7.Properties.Caption = "L"
        Me.chkDC001008_7.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001008_7.TabIndex = 34
        '
        'chkDC001008_6
        '
        Me.chkDC001008_6.Location = New System.Drawing.Point(278, 51)
        Me.chkDC001008_6.Name = "chkDC001008_6"
        Me.chkDC001008_6.Properties.Caption = "G"
        Me.chkDC001008_6.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001008_6.TabIndex = 33
        '
        'chkDC001008_5
        '
        Me.chkDC001008_5.Location = New System.Drawing.Point(238, 51)
        Me.chkDC001008_5.Name = "chkDC001008_5"
        Me.chkDC001008_5.Properties.Caption = "M"
        Me.chkDC001008_5.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001008_5.TabIndex = 32
        '
        'chkDC001008_4
        '
        Me.chkDC001008_4.Location = New System.Drawing.Point(198, 51)
        Me.chkDC001008_4.Name = "chkDC001008_4"
        Me.chkDC001008_4.Properties.Caption = "A"
        Me.chkDC001008_4.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001008_4.TabIndex = 31
        '
        'chkDC001008_3
        '
        Me.chkDC001008_3.Location = New System.Drawing.Point(158, 51)
        Me.chkDC001008_3.Name = "chkDC001008_3"
        Me.chkDC001008_3.Properties.Caption = "M"
        Me.chkDC001008_3.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001008_3.TabIndex = 30
        '
        'chkDC001008_2
        '
        Me.chkDC001008_2.Location = New System.Drawing.Point(126, 51)
        Me.chkDC001008_2.Name = "chkDC001008_2"
        Me.chkDC001008_2.Properties.Caption = "F"
        Me.chkDC001008_2.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001008_2.TabIndex = 29
        '
        'chkDC001008_1
        '
        Me.chkDC001008_1.Location = New System.Drawing.Point(86, 51)
        Me.chkDC001008_1.Name = "chkDC001008_1"
        Me.chkDC001008_1.Properties.Caption = "G"
        Me.chkDC001008_1.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001008_1.TabIndex = 28
        '
        'chkDC001007
        '
        Me.chkDC001007.Location = New System.Drawing.Point(24, 51)
        Me.chkDC001007.Name = "chkDC001007"
        Me.chkDC001007.Properties.Caption = ""
        Me.chkDC001007.Size = New System.Drawing.Size(23, 20)
        Me.chkDC001007.TabIndex = 27
        '
        'Label226
        '
        Me.Label226.BackColor = System.Drawing.Color.Transparent
        Me.Label226.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label226.Location = New System.Drawing.Point(7, 32)
        Me.Label226.Name = "Label226"
        Me.Label226.Size = New System.Drawing.Size(51, 16)
        Me.Label226.TabIndex = 5
        Me.Label226.Text = "7 - Tutti"
        Me.Label226.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label225
        '
        Me.Label225.BackColor = System.Drawing.Color.Transparent
        Me.Label225.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label225.Location = New System.Drawing.Point(218, 32)
        Me.Label225.Name = "Label225"
        Me.Label225.Size = New System.Drawing.Size(152, 16)
        Me.Label225.TabIndex = 6
        Me.Label225.Text = "8 - Tutti con l’esclusione di"
        Me.Label225.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label224
        '
        Me.Label224.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label224.Location = New System.Drawing.Point(7, 23)
        Me.Label224.Name = "Label224"
        Me.Label224.Size = New System.Drawing.Size(545, 13)
        Me.Label224.TabIndex = 4
        Me.Label224.Text = "                                        MESI PER I QUALI È STATA PRESENTATA " &
    "LA DENUNCIA Uniemens                                        "
        Me.Label224.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'GroupControl27
        '
        Me.GroupControl27.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl27.Controls.Add(Me.txtDC001006)
        Me.GroupControl27.Controls.Add(Me.txtDC001005)
        Me.GroupControl27.Controls.Add(Me.txtDC001004)
        Me.GroupControl27.Controls.Add(Me.txtDC001001)
        Me.GroupControl27.Controls.Add(Me.chkDC001003)
        Me.GroupControl27.Controls.Add(Me.chkDC001002)
        Me.GroupControl27.Controls.Add(Me.Label223)
        Me.GroupControl27.Controls.Add(Me.Label222)
        Me.GroupControl27.Controls.Add(Me.Label221)
        Me.GroupControl27.Controls.Add(Me.Label220)
        Me.GroupControl27.Location = New System.Drawing.Point(3, 3)
        Me.GroupControl27.Name = "GroupControl27"
        Me.GroupControl27.Size = New System.Drawing.Size(1238, 63)
        Me.GroupControl27.TabIndex = 12
        '
        'txtDC001006
        '
        Me.txtDC001006.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDC001006.Location = New System.Drawing.Point(682, 40)
        Me.txtDC001006.Name = "txtDC001006"
        Me.txtDC001006.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDC001006.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDC001006.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDC001006.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDC001006.Properties.MaskSettings.Set("mask", "n")
        Me.txtDC001006.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDC001006.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDC001006.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDC001006.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Zero)
        Me.txtDC001006.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDC001006.Properties.MaxLength = 11
        Me.txtDC001006.Properties.NullText = "0"
        Me.txtDC001006.Properties.NullValuePrompt = "0"
        Me.txtDC001006.Properties.UseMaskAsDisplayFormat = True
        Me.txtDC001006.Size = New System.Drawing.Size(100, 20)
        Me.txtDC001006.TabIndex = 31
        '
        'txtDC001005
        '
        Me.txtDC001005.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDC001005.Location = New System.Drawing.Point(486, 41)
        Me.txtDC001005.Name = "txtDC001005"
        Me.txtDC001005.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDC001005.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDC001005.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDC001005.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDC001005.Properties.MaskSettings.Set("mask", "n")
        Me.txtDC001005.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDC001005.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDC001005.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDC001005.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Zero)
        Me.txtDC001005.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDC001005.Properties.MaxLength = 11
        Me.txtDC001005.Properties.NullText = "0"
        Me.txtDC001005.Properties.NullValuePrompt = "0"
        Me.txtDC001005.Properties.UseMaskAsDisplayFormat = True
        Me.txtDC001005.Size = New System.Drawing.Size(100, 20)
        Me.txtDC001005.TabIndex = 30
        '
        'txtDC001004
        '
        Me.txtDC001004.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDC001004.Location = New System.Drawing.Point(321, 40)
        Me.txtDC001004.Name = "txtDC001004"
        Me.txtDC001004.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDC001004.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDC001004.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDC001004.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDC001004.Properties.MaskSettings.Set("mask", "n")
        Me.txtDC001004.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDC001004.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDC001004.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDC001004.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Zero)
        Me.txtDC001004.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDC001004.Properties.MaxLength = 11
        Me.txtDC001004.Properties.NullText = "0"
        Me.txtDC001004.Properties.NullValuePrompt = "0"
        Me.txtDC001004.Properties.UseMaskAsDisplayFormat = True
        Me.txtDC001004.Size = New System.Drawing.Size(100, 20)
        Me.txtDC001004.TabIndex = 29
        '
        'txtDC001001
        '
        Me.txtDC001001.EditValue = "0000000000"
        Me.txtDC001001.Location = New System.Drawing.Point(7, 41)
        Me.txtDC001001.Name = "txtDC001001"
        Me.txtDC001001.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDC001001.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDC001001.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDC001001.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.SimpleMaskManager))
        Me.txtDC001001.Properties.MaskSettings.Set("MaskManagerSignature", "ignoreMaskBlank=True")
        Me.txtDC001001.Properties.MaskSettings.Set("mask", "0000000000")
        Me.txtDC001001.Properties.MaskSettings.Set("placeholder", Global.Microsoft.VisualBasic.ChrW(48))
        Me.txtDC001001.Properties.MaxLength = 10
        Me.txtDC001001.Properties.UseMaskAsDisplayFormat = True
        Me.txtDC001001.Size = New System.Drawing.Size(114, 20)
        Me.txtDC001001.TabIndex = 28
        '
        'chkDC001003
        '
        Me.chkDC001003.Location = New System.Drawing.Point(204, 41)
        Me.chkDC001003.Name = "chkDC001003"
        Me.chkDC001003.Properties.Caption = "3 - Altro"
        Me.chkDC001003.Size = New System.Drawing.Size(71, 20)
        Me.chkDC001003.TabIndex = 27
        '
        'chkDC001002
        '
        Me.chkDC001002.Location = New System.Drawing.Point(127, 41)
        Me.chkDC001002.Name = "chkDC001002"
        Me.chkDC001002.Properties.Caption = "2 - INPS"
        Me.chkDC001002.Size = New System.Drawing.Size(71, 20)
        Me.chkDC001002.TabIndex = 26
        '
        'Label223
        '
        Me.Label223.BackColor = System.Drawing.Color.Transparent
        Me.Label223.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label223.Location = New System.Drawing.Point(610, 23)
        Me.Label223.Name = "Label223"
        Me.Label223.Size = New System.Drawing.Size(229, 15)
        Me.Label223.TabIndex = 12
        Me.Label223.Text = "6 - Contributi a carico del lavoratore trattenuti  "
        Me.Label223.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label222
        '
        Me.Label222.BackColor = System.Drawing.Color.Transparent
        Me.Label222.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label222.Location = New System.Drawing.Point(452, 23)
        Me.Label222.Name = "Label222"
        Me.Label222.Size = New System.Drawing.Size(152, 15)
        Me.Label222.TabIndex = 11
        Me.Label222.Text = "5 - Imponibile ai fini IVS"
        Me.Label222.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label221
        '
        Me.Label221.BackColor = System.Drawing.Color.Transparent
        Me.Label221.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label221.Location = New System.Drawing.Point(297, 23)
        Me.Label221.Name = "Label221"
        Me.Label221.Size = New System.Drawing.Size(152, 15)
        Me.Label221.TabIndex = 10
        Me.Label221.Text = "4 - Imponibile previdenziale"
        Me.Label221.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label220
        '
        Me.Label220.BackColor = System.Drawing.Color.Transparent
        Me.Label220.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label220.Location = New System.Drawing.Point(5, 23)
        Me.Label220.Name = "Label220"
        Me.Label220.Size = New System.Drawing.Size(124, 15)
        Me.Label220.TabIndex = 9
        Me.Label220.Text = "1 -Matricola azienda"
        Me.Label220.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiTabPageG14
        '
        Me.UiTabPageG14.Controls.Add(Me.GroupControl70)
        Me.UiTabPageG14.Controls.Add(Me.GroupControl69)
        Me.UiTabPageG14.Controls.Add(Me.GroupControl28)
        Me.UiTabPageG14.Name = "UiTabPageG14"
        Me.UiTabPageG14.Size = New System.Drawing.Size(1244, 544)
        Me.UiTabPageG14.Text = "PREV. ED ASS. INAIL pag.14"
        '
        'GroupControl70
        '
        Me.GroupControl70.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl70.Controls.Add(Me.txtDC001075)
        Me.GroupControl70.Controls.Add(Me.Label870)
        Me.GroupControl70.Controls.Add(Me.chkDC001073)
        Me.GroupControl70.Controls.Add(Me.txtDC001070)
        Me.GroupControl70.Controls.Add(Me.Label871)
        Me.GroupControl70.Controls.Add(Me.txtDC001069)
        Me.GroupControl70.Controls.Add(Me.Label872)
        Me.GroupControl70.Controls.Add(Me.cmbDC001074)
        Me.GroupControl70.Controls.Add(Me.chkDC001072_12)
        Me.GroupControl70.Controls.Add(Me.chkDC001072_11)
        Me.GroupControl70.Controls.Add(Me.chkDC001072_10)
        Me.GroupControl70.Controls.Add(Me.chkDC001072_9)
        Me.GroupControl70.Controls.Add(Me.chkDC001072_8)
        Me.GroupControl70.Controls.Add(Me.chkDC001072_7)
        Me.GroupControl70.Controls.Add(Me.chkDC001072_6)
        Me.GroupControl70.Controls.Add(Me.chkDC001072_5)
        Me.GroupControl70.Controls.Add(Me.chkDC001072_4)
        Me.GroupControl70.Controls.Add(Me.chkDC001072_3)
        Me.GroupControl70.Controls.Add(Me.chkDC001072_2)
        Me.GroupControl70.Controls.Add(Me.chkDC001072_1)
        Me.GroupControl70.Controls.Add(Me.chkDC001071)
        Me.GroupControl70.Controls.Add(Me.txtDC001068)
        Me.GroupControl70.Controls.Add(Me.txtDC001067)
        Me.GroupControl70.Controls.Add(Me.txtDC001066)
        Me.GroupControl70.Controls.Add(Me.txtDC001065)
        Me.GroupControl70.Controls.Add(Me.Label873)
        Me.GroupControl70.Controls.Add(Me.Label874)
        Me.GroupControl70.Controls.Add(Me.Label875)
        Me.GroupControl70.Controls.Add(Me.Label876)
        Me.GroupControl70.Controls.Add(Me.Label877)
        Me.GroupControl70.Controls.Add(Me.Label878)
        Me.GroupControl70.Controls.Add(Me.Label879)
        Me.GroupControl70.Controls.Add(Me.Label880)
        Me.GroupControl70.Location = New System.Drawing.Point(3, 289)
        Me.GroupControl70.Name = "GroupControl70"
        Me.GroupControl70.Size = New System.Drawing.Size(1238, 176)
        Me.GroupControl70.TabIndex = 2
        Me.GroupControl70.Text = "SEZIONE 3-TERI INPS GESTIONE SEPARATA MAGISTRATI ONORARI CONFERMATI NON ESCLUSIVIS" &
    "TI"
        '
        'txtDC001075
        '
        Me.txtDC001075.Location = New System.Drawing.Point(6, 147)
        Me.txtDC001075.Name = "txtDC001075"
        Me.txtDC001075.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDC001075.Properties.MaxLength = 16
        Me.txtDC001075.Size = New System.Drawing.Size(160, 20)
        Me.txtDC001075.TabIndex = 32
        '
        'Label870
        '
        Me.Label870.AutoSize = True
        Me.Label870.Location = New System.Drawing.Point(8, 131)
        Me.Label870.Name = "Label870"
        Me.Label870.Size = New System.Drawing.Size(220, 13)
        Me.Label870.TabIndex = 31
        Me.Label870.Text = "75 - Codice fiscale Amministrazione versante"
        '
        'chkDC001073
        '
        Me.chkDC001073.Location = New System.Drawing.Point(566, 108)
        Me.chkDC001073.Name = "chkDC001073"
        Me.chkDC001073.Properties.Caption = "73 - Iscritto Cassa Forense"
        Me.chkDC001073.Size = New System.Drawing.Size(150, 20)
        Me.chkDC001073.TabIndex = 28
        '
        'txtDC001070
        '
        Me.txtDC001070.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDC001070.Location = New System.Drawing.Point(631, 53)
        Me.txtDC001070.Name = "txtDC001070"
        Me.txtDC001070.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDC001070.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDC001070.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDC001070.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDC001070.Properties.MaskSettings.Set("mask", "n")
        Me.txtDC001070.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDC001070.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDC001070.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDC001070.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Zero)
        Me.txtDC001070.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDC001070.Properties.MaxLength = 11
        Me.txtDC001070.Properties.NullText = "0"
        Me.txtDC001070.Properties.NullValuePrompt = "0"
        Me.txtDC001070.Properties.UseMaskAsDisplayFormat = True
        Me.txtDC001070.Size = New System.Drawing.Size(100, 20)
        Me.txtDC001070.TabIndex = 11
        '
        'Label871
        '
        Me.Label871.BackColor = System.Drawing.Color.Transparent
        Me.Label871.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label871.Location = New System.Drawing.Point(628, 23)
        Me.Label871.Name = "Label871"
        Me.Label871.Size = New System.Drawing.Size(103, 27)
        Me.Label871.TabIndex = 10
        Me.Label871.Text = "70 - Contributi versati"
        Me.Label871.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDC001069
        '
        Me.txtDC001069.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDC001069.Location = New System.Drawing.Point(509, 53)
        Me.txtDC001069.Name = "txtDC001069"
        Me.txtDC001069.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDC001069.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDC001069.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDC001069.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDC001069.Properties.MaskSettings.Set("mask", "n")
        Me.txtDC001069.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDC001069.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDC001069.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDC001069.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Zero)
        Me.txtDC001069.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDC001069.Properties.MaxLength = 11
        Me.txtDC001069.Properties.NullText = "0"
        Me.txtDC001069.Properties.NullValuePrompt = "0"
        Me.txtDC001069.Properties.UseMaskAsDisplayFormat = True
        Me.txtDC001069.Size = New System.Drawing.Size(100, 20)
        Me.txtDC001069.TabIndex = 9
        '
        'Label872
        '
        Me.Label872.BackColor = System.Drawing.Color.Transparent
        Me.Label872.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label872.Location = New System.Drawing.Point(506, 23)
        Me.Label872.Name = "Label872"
        Me.Label872.Size = New System.Drawing.Size(116, 27)
        Me.Label872.TabIndex = 8
        Me.Label872.Text = "69 - Contributi a carico del magistrato onorario"
        Me.Label872.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'cmbDC001074
        '
        Me.cmbDC001074.Location = New System.Drawing.Point(722, 108)
        Me.cmbDC001074.Name = "cmbDC001074"
        Me.cmbDC001074.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbDC001074.Size = New System.Drawing.Size(61, 20)
        Me.cmbDC001074.TabIndex = 30
        '
        'chkDC001072_12
        '
        Me.chkDC001072_12.Location = New System.Drawing.Point(512, 108)
        Me.chkDC001072_12.Name = "chkDC001072_12"
        Me.chkDC001072_12.Properties.Caption = "D"
        Me.chkDC001072_12.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001072_12.TabIndex = 27
        '
        'chkDC001072_11
        '
        Me.chkDC001072_11.Location = New System.Drawing.Point(472, 108)
        Me.chkDC001072_11.Name = "chkDC001072_11"
        Me.chkDC001072_11.Properties.Caption = "N"
        Me.chkDC001072_11.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001072_11.TabIndex = 26
        '
        'chkDC001072_10
        '
        Me.chkDC001072_10.Location = New System.Drawing.Point(432, 108)
        Me.chkDC001072_10.Name = "chkDC001072_10"
        Me.chkDC001072_10.Properties.Caption = "O"
        Me.chkDC001072_10.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001072_10.TabIndex = 25
        '
        'chkDC001072_9
        '
        Me.chkDC001072_9.Location = New System.Drawing.Point(392, 108)
        Me.chkDC001072_9.Name = "chkDC001072_9"
        Me.chkDC001072_9.Properties.Caption = "S"
        Me.chkDC001072_9.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001072_9.TabIndex = 24
        '
        'chkDC001072_8
        '
        Me.chkDC001072_8.Location = New System.Drawing.Point(352, 108)
        Me.chkDC001072_8.Name = "chkDC001072_8"
        Me.chkDC001072_8.Properties.Caption = "A"
        Me.chkDC001072_8.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001072_8.TabIndex = 23
        '
        'chkDC001072_7
        '
        Me.chkDC001072_7.Location = New System.Drawing.Point(312, 108)
        Me.chkDC001072_7.Name = "chkDC001072_7"
        Me.chkDC001072_7.Properties.Caption = "L"
        Me.chkDC001072_7.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001072_7.TabIndex = 22
        '
        'chkDC001072_6
        '
        Me.chkDC001072_6.Location = New System.Drawing.Point(272, 108)
        Me.chkDC001072_6.Name = "chkDC001072_6"
        Me.chkDC001072_6.Properties.Caption = "G"
        Me.chkDC001072_6.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001072_6.TabIndex = 21
        '
        'chkDC001072_5
        '
        Me.chkDC001072_5.Location = New System.Drawing.Point(232, 108)
        Me.chkDC001072_5.Name = "chkDC001072_5"
        Me.chkDC001072_5.Properties.Caption = "M"
        Me.chkDC001072_5.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001072_5.TabIndex = 20
        '
        'chkDC001072_4
        '
        Me.chkDC001072_4.Location = New System.Drawing.Point(192, 108)
        Me.chkDC001072_4.Name = "chkDC001072_4"
        Me.chkDC001072_4.Properties.Caption = "A"
        Me.chkDC001072_4.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001072_4.TabIndex = 19
        '
        'chkDC001072_3
        '
        Me.chkDC001072_3.Location = New System.Drawing.Point(152, 108)
        Me.chkDC001072_3.Name = "chkDC001072_3"
        Me.chkDC001072_3.Properties.Caption = "M"
        Me.chkDC001072_3.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001072_3.TabIndex = 18
        '
        'chkDC001072_2
        '
        Me.chkDC001072_2.Location = New System.Drawing.Point(120, 108)
        Me.chkDC001072_2.Name = "chkDC001072_2"
        Me.chkDC001072_2.Properties.Caption = "F"
        Me.chkDC001072_2.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001072_2.TabIndex = 17
        '
        'chkDC001072_1
        '
        Me.chkDC001072_1.Location = New System.Drawing.Point(80, 108)
        Me.chkDC001072_1.Name = "chkDC001072_1"
        Me.chkDC001072_1.Properties.Caption = "G"
        Me.chkDC001072_1.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001072_1.TabIndex = 16
        '
        'chkDC001071
        '
        Me.chkDC001071.Location = New System.Drawing.Point(18, 108)
        Me.chkDC001071.Name = "chkDC001071"
        Me.chkDC001071.Properties.Caption = ""
        Me.chkDC001071.Size = New System.Drawing.Size(23, 20)
        Me.chkDC001071.TabIndex = 14
        '
        'txtDC001068
        '
        Me.txtDC001068.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDC001068.Location = New System.Drawing.Point(400, 53)
        Me.txtDC001068.Name = "txtDC001068"
        Me.txtDC001068.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDC001068.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDC001068.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDC001068.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDC001068.Properties.MaskSettings.Set("mask", "n")
        Me.txtDC001068.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDC001068.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDC001068.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDC001068.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Zero)
        Me.txtDC001068.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDC001068.Properties.MaxLength = 11
        Me.txtDC001068.Properties.NullText = "0"
        Me.txtDC001068.Properties.NullValuePrompt = "0"
        Me.txtDC001068.Properties.UseMaskAsDisplayFormat = True
        Me.txtDC001068.Size = New System.Drawing.Size(100, 20)
        Me.txtDC001068.TabIndex = 7
        '
        'txtDC001067
        '
        Me.txtDC001067.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDC001067.Location = New System.Drawing.Point(294, 53)
        Me.txtDC001067.Name = "txtDC001067"
        Me.txtDC001067.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDC001067.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDC001067.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDC001067.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDC001067.Properties.MaskSettings.Set("mask", "n")
        Me.txtDC001067.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDC001067.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDC001067.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDC001067.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Zero)
        Me.txtDC001067.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDC001067.Properties.MaxLength = 11
        Me.txtDC001067.Properties.NullText = "0"
        Me.txtDC001067.Properties.NullValuePrompt = "0"
        Me.txtDC001067.Properties.UseMaskAsDisplayFormat = True
        Me.txtDC001067.Size = New System.Drawing.Size(100, 20)
        Me.txtDC001067.TabIndex = 5
        '
        'txtDC001066
        '
        Me.txtDC001066.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDC001066.Location = New System.Drawing.Point(188, 53)
        Me.txtDC001066.Name = "txtDC001066"
        Me.txtDC001066.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDC001066.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDC001066.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDC001066.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDC001066.Properties.MaskSettings.Set("mask", "n")
        Me.txtDC001066.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDC001066.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDC001066.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDC001066.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Zero)
        Me.txtDC001066.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDC001066.Properties.MaxLength = 11
        Me.txtDC001066.Properties.NullText = "0"
        Me.txtDC001066.Properties.NullValuePrompt = "0"
        Me.txtDC001066.Properties.UseMaskAsDisplayFormat = True
        Me.txtDC001066.Size = New System.Drawing.Size(100, 20)
        Me.txtDC001066.TabIndex = 3
        '
        'txtDC001065
        '
        Me.txtDC001065.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDC001065.Location = New System.Drawing.Point(28, 53)
        Me.txtDC001065.Name = "txtDC001065"
        Me.txtDC001065.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDC001065.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDC001065.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDC001065.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDC001065.Properties.MaskSettings.Set("mask", "n")
        Me.txtDC001065.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDC001065.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDC001065.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDC001065.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Zero)
        Me.txtDC001065.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDC001065.Properties.MaxLength = 11
        Me.txtDC001065.Properties.NullText = "0"
        Me.txtDC001065.Properties.NullValuePrompt = "0"
        Me.txtDC001065.Properties.UseMaskAsDisplayFormat = True
        Me.txtDC001065.Size = New System.Drawing.Size(100, 20)
        Me.txtDC001065.TabIndex = 1
        '
        'Label873
        '
        Me.Label873.BackColor = System.Drawing.Color.Transparent
        Me.Label873.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label873.Location = New System.Drawing.Point(721, 78)
        Me.Label873.Name = "Label873"
        Me.Label873.Size = New System.Drawing.Size(62, 27)
        Me.Label873.TabIndex = 29
        Me.Label873.Text = "74 - Tipo rapporto"
        Me.Label873.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label874
        '
        Me.Label874.BackColor = System.Drawing.Color.Transparent
        Me.Label874.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label874.Location = New System.Drawing.Point(400, 23)
        Me.Label874.Name = "Label874"
        Me.Label874.Size = New System.Drawing.Size(100, 27)
        Me.Label874.TabIndex = 6
        Me.Label874.Text = "68 - Contributi totali dovuti"
        Me.Label874.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label875
        '
        Me.Label875.BackColor = System.Drawing.Color.Transparent
        Me.Label875.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label875.Location = New System.Drawing.Point(294, 23)
        Me.Label875.Name = "Label875"
        Me.Label875.Size = New System.Drawing.Size(100, 27)
        Me.Label875.TabIndex = 4
        Me.Label875.Text = "67 - Imponibile IVS"
        Me.Label875.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label876
        '
        Me.Label876.BackColor = System.Drawing.Color.Transparent
        Me.Label876.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label876.Location = New System.Drawing.Point(188, 23)
        Me.Label876.Name = "Label876"
        Me.Label876.Size = New System.Drawing.Size(100, 27)
        Me.Label876.TabIndex = 2
        Me.Label876.Text = "66 - Imponibile contributivo"
        Me.Label876.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label877
        '
        Me.Label877.BackColor = System.Drawing.Color.Transparent
    End Sub

End Class
