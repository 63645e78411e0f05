Partial Class frmCU
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart30()
        Me.Label661.Size = New System.Drawing.Size(62, 27)
        Me.Label661.TabIndex = 24
        Me.Label661.Text = "51 - Tipo rapporto"
        Me.Label661.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label239
        '
        Me.Label239.BackColor = System.Drawing.Color.Transparent
        Me.Label239.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label239.Location = New System.Drawing.Point(472, 23)
        Me.Label239.Name = "Label239"
        Me.Label239.Size = New System.Drawing.Size(152, 27)
        Me.Label239.TabIndex = 6
        Me.Label239.Text = "48 - Contributi versati"
        Me.Label239.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label230
        '
        Me.Label230.BackColor = System.Drawing.Color.Transparent
        Me.Label230.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label230.Location = New System.Drawing.Point(317, 23)
        Me.Label230.Name = "Label230"
        Me.Label230.Size = New System.Drawing.Size(152, 27)
        Me.Label230.TabIndex = 4
        Me.Label230.Text = "47 - Contributi a carico del lavoratore"
        Me.Label230.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label234
        '
        Me.Label234.BackColor = System.Drawing.Color.Transparent
        Me.Label234.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label234.Location = New System.Drawing.Point(162, 23)
        Me.Label234.Name = "Label234"
        Me.Label234.Size = New System.Drawing.Size(152, 27)
        Me.Label234.TabIndex = 2
        Me.Label234.Text = "46 - Contributi dovuti"
        Me.Label234.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label238
        '
        Me.Label238.BackColor = System.Drawing.Color.Transparent
        Me.Label238.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label238.Location = New System.Drawing.Point(7, 23)
        Me.Label238.Name = "Label238"
        Me.Label238.Size = New System.Drawing.Size(152, 27)
        Me.Label238.TabIndex = 0
        Me.Label238.Text = "45 - Compensi corrisposti al parasubordinato"
        Me.Label238.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label227
        '
        Me.Label227.BackColor = System.Drawing.Color.Transparent
        Me.Label227.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label227.Location = New System.Drawing.Point(8, 89)
        Me.Label227.Name = "Label227"
        Me.Label227.Size = New System.Drawing.Size(51, 16)
        Me.Label227.TabIndex = 9
        Me.Label227.Text = "49 - Tutti"
        Me.Label227.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label228
        '
        Me.Label228.BackColor = System.Drawing.Color.Transparent
        Me.Label228.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label228.Location = New System.Drawing.Point(245, 89)
        Me.Label228.Name = "Label228"
        Me.Label228.Size = New System.Drawing.Size(152, 16)
        Me.Label228.TabIndex = 11
        Me.Label228.Text = "50 - Tutti con l’esclusione di"
        Me.Label228.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label229
        '
        Me.Label229.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label229.Location = New System.Drawing.Point(8, 76)
        Me.Label229.Name = "Label229"
        Me.Label229.Size = New System.Drawing.Size(545, 13)
        Me.Label229.TabIndex = 8
        Me.Label229.Text = "                                        MESI PER I QUALI È STATA PRESENTATA LA DENUNCIA Uniemens                                        "
        Me.Label229.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiTabPageG15
        '
        Me.UiTabPageG15.Controls.Add(Me.GroupControl38)
        Me.UiTabPageG15.Controls.Add(Me.GroupControl39)
        Me.UiTabPageG15.Controls.Add(Me.GroupControl40)
        Me.UiTabPageG15.Name = "UiTabPageG15"
        Me.UiTabPageG15.Size = New System.Drawing.Size(1244, 544)
        Me.UiTabPageG15.Text = "PREV. ED ASS. INAIL pag.15"
        '
        'GroupControl38
        '
        Me.GroupControl38.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl38.Controls.Add(Me.txtDC001078)
        Me.GroupControl38.Controls.Add(Me.txtDC001077)
        Me.GroupControl38.Controls.Add(Me.txtDC001076)
        Me.GroupControl38.Controls.Add(Me.Label827)
        Me.GroupControl38.Controls.Add(Me.Label155)
        Me.GroupControl38.Controls.Add(Me.Label421)
        Me.GroupControl38.Controls.Add(Me.Label154)
        Me.GroupControl38.Location = New System.Drawing.Point(4, 3)
        Me.GroupControl38.Name = "GroupControl38"
        Me.GroupControl38.Size = New System.Drawing.Size(1238, 78)
        Me.GroupControl38.TabIndex = 0
        Me.GroupControl38.Text = "SEZIONE 4 INPS SOCI COOPERATIVE ARTIGIANE"
        '
        'txtDC001078
        '
        Me.txtDC001078.EditValue = CType(0, Decimal)
        Me.txtDC001078.Location = New System.Drawing.Point(297, 52)
        Me.txtDC001078.Name = "txtDC001078"
        Me.txtDC001078.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDC001078.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDC001078.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDC001078.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDC001078.Properties.MaskSettings.Set("mask", "n")
        Me.txtDC001078.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDC001078.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDC001078.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDC001078.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDC001078.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDC001078.Properties.MaxLength = 11
        Me.txtDC001078.Properties.NullText = "0"
        Me.txtDC001078.Properties.NullValuePrompt = "0"
        Me.txtDC001078.Properties.UseMaskAsDisplayFormat = True
        Me.txtDC001078.Size = New System.Drawing.Size(100, 20)
        Me.txtDC001078.TabIndex = 6
        '
        'txtDC001077
        '
        Me.txtDC001077.EditValue = ""
        Me.txtDC001077.Location = New System.Drawing.Point(152, 52)
        Me.txtDC001077.Name = "txtDC001077"
        Me.txtDC001077.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDC001077.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDC001077.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.SimpleMaskManager))
        Me.txtDC001077.Properties.MaskSettings.Set("mask", "00/0000")
        Me.txtDC001077.Properties.MaxLength = 7
        Me.txtDC001077.Size = New System.Drawing.Size(59, 20)
        Me.txtDC001077.TabIndex = 4
        '
        'txtDC001076
        '
        Me.txtDC001076.EditValue = ""
        Me.txtDC001076.Location = New System.Drawing.Point(45, 52)
        Me.txtDC001076.Name = "txtDC001076"
        Me.txtDC001076.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDC001076.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDC001076.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.SimpleMaskManager))
        Me.txtDC001076.Properties.MaskSettings.Set("mask", "00/0000")
        Me.txtDC001076.Properties.MaxLength = 7
        Me.txtDC001076.Size = New System.Drawing.Size(59, 20)
        Me.txtDC001076.TabIndex = 2
        '
        'Label827
        '
        Me.Label827.BackColor = System.Drawing.Color.Transparent
        Me.Label827.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label827.Location = New System.Drawing.Point(277, 22)
        Me.Label827.Name = "Label827"
        Me.Label827.Size = New System.Drawing.Size(152, 27)
        Me.Label827.TabIndex = 5
        Me.Label827.Text = "78 - Reddito"
        Me.Label827.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.Location = New System.Drawing.Point(142, 36)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(89, 13)
        Me.Label155.TabIndex = 3
        Me.Label155.Text = "77 - Al MM/AAAA"
        '
        'Label421
        '
        Me.Label421.AutoSize = True
        Me.Label421.Location = New System.Drawing.Point(29, 36)
        Me.Label421.Name = "Label421"
        Me.Label421.Size = New System.Drawing.Size(95, 13)
        Me.Label421.TabIndex = 1
        Me.Label421.Text = "76 - Dal MM/AAAA"
        '
        'Label154
        '
        Me.Label154.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label154.Location = New System.Drawing.Point(5, 23)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(255, 13)
        Me.Label154.TabIndex = 0
        Me.Label154.Text = "                         PERIODO                         "
        Me.Label154.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'GroupControl39
        '
        Me.GroupControl39.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl39.Controls.Add(Me.chkDC001087)
        Me.GroupControl39.Controls.Add(Me.txtDC001088)
        Me.GroupControl39.Controls.Add(Me.txtDC001086)
        Me.GroupControl39.Controls.Add(Me.txtDC001085)
        Me.GroupControl39.Controls.Add(Me.txtDC001084)
        Me.GroupControl39.Controls.Add(Me.txtDC001083)
        Me.GroupControl39.Controls.Add(Me.cmbDC001082)
        Me.GroupControl39.Controls.Add(Me.txtDC001081)
        Me.GroupControl39.Controls.Add(Me.txtDC001080)
        Me.GroupControl39.Controls.Add(Me.txtDC001079)
        Me.GroupControl39.Controls.Add(Me.Label519)
        Me.GroupControl39.Controls.Add(Me.Label518)
        Me.GroupControl39.Controls.Add(Me.Label504)
        Me.GroupControl39.Controls.Add(Me.Label508)
        Me.GroupControl39.Controls.Add(Me.Label509)
        Me.GroupControl39.Controls.Add(Me.Label510)
        Me.GroupControl39.Controls.Add(Me.Label511)
        Me.GroupControl39.Controls.Add(Me.Label512)
        Me.GroupControl39.Controls.Add(Me.Label513)
        Me.GroupControl39.Location = New System.Drawing.Point(4, 87)
        Me.GroupControl39.Name = "GroupControl39"
        Me.GroupControl39.Size = New System.Drawing.Size(1238, 160)
        Me.GroupControl39.TabIndex = 1
        Me.GroupControl39.Text = "SEZIONE 5 ALTRI ENTI"
        '
        'chkDC001087
        '
        Me.chkDC001087.Location = New System.Drawing.Point(312, 133)
        Me.chkDC001087.Name = "chkDC001087"
        Me.chkDC001087.Properties.Caption = "87 - Altri contributi"
        Me.chkDC001087.Size = New System.Drawing.Size(147, 20)
        Me.chkDC001087.TabIndex = 16
        '
        'txtDC001088
        '
        Me.txtDC001088.EditValue = CType(0, Decimal)
        Me.txtDC001088.Location = New System.Drawing.Point(475, 133)
        Me.txtDC001088.Name = "txtDC001088"
        Me.txtDC001088.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDC001088.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDC001088.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDC001088.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDC001088.Properties.MaskSettings.Set("mask", "n")
        Me.txtDC001088.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDC001088.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDC001088.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDC001088.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDC001088.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDC001088.Properties.MaxLength = 11
        Me.txtDC001088.Properties.NullText = "0"
        Me.txtDC001088.Properties.NullValuePrompt = "0"
        Me.txtDC001088.Properties.UseMaskAsDisplayFormat = True
        Me.txtDC001088.Size = New System.Drawing.Size(100, 20)
        Me.txtDC001088.TabIndex = 18
        '
        'txtDC001086
        '
        Me.txtDC001086.EditValue = CType(0, Decimal)
        Me.txtDC001086.Location = New System.Drawing.Point(192, 133)
        Me.txtDC001086.Name = "txtDC001086"
        Me.txtDC001086.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDC001086.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDC001086.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDC001086.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDC001086.Properties.MaskSettings.Set("mask", "n")
        Me.txtDC001086.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDC001086.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDC001086.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDC001086.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDC001086.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDC001086.Properties.MaxLength = 11
        Me.txtDC001086.Properties.NullText = "0"
        Me.txtDC001086.Properties.NullValuePrompt = "0"
        Me.txtDC001086.Properties.UseMaskAsDisplayFormat = True
        Me.txtDC001086.Size = New System.Drawing.Size(100, 20)
        Me.txtDC001086.TabIndex = 15
        '
        'txtDC001085
        '
        Me.txtDC001085.EditValue = CType(0, Decimal)
        Me.txtDC001085.Location = New System.Drawing.Point(32, 133)
        Me.txtDC001085.Name = "txtDC001085"
        Me.txtDC001085.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDC001085.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDC001085.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDC001085.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDC001085.Properties.MaskSettings.Set("mask", "n")
        Me.txtDC001085.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDC001085.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDC001085.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDC001085.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDC001085.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDC001085.Properties.MaxLength = 11
        Me.txtDC001085.Properties.NullText = "0"
        Me.txtDC001085.Properties.NullValuePrompt = "0"
        Me.txtDC001085.Properties.UseMaskAsDisplayFormat = True
        Me.txtDC001085.Size = New System.Drawing.Size(100, 20)
        Me.txtDC001085.TabIndex = 13
        '
        'txtDC001084
        '
        Me.txtDC001084.EditValue = CType(0, Decimal)
        Me.txtDC001084.Location = New System.Drawing.Point(512, 80)
        Me.txtDC001084.Name = "txtDC001084"
        Me.txtDC001084.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDC001084.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDC001084.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDC001084.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDC001084.Properties.MaskSettings.Set("mask", "n")
        Me.txtDC001084.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDC001084.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDC001084.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDC001084.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDC001084.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDC001084.Properties.MaxLength = 11
        Me.txtDC001084.Properties.NullText = "0"
        Me.txtDC001084.Properties.NullValuePrompt = "0"
        Me.txtDC001084.Properties.UseMaskAsDisplayFormat = True
        Me.txtDC001084.Size = New System.Drawing.Size(100, 20)
        Me.txtDC001084.TabIndex = 11
        '
        'txtDC001083
        '
        Me.txtDC001083.EditValue = CType(0, Decimal)
        Me.txtDC001083.Location = New System.Drawing.Point(359, 80)
        Me.txtDC001083.Name = "txtDC001083"
        Me.txtDC001083.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDC001083.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDC001083.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDC001083.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDC001083.Properties.MaskSettings.Set("mask", "n")
        Me.txtDC001083.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDC001083.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDC001083.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDC001083.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDC001083.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDC001083.Properties.MaxLength = 11
        Me.txtDC001083.Properties.NullText = "0"
        Me.txtDC001083.Properties.NullValuePrompt = "0"
        Me.txtDC001083.Properties.UseMaskAsDisplayFormat = True
        Me.txtDC001083.Size = New System.Drawing.Size(100, 20)
        Me.txtDC001083.TabIndex = 9
        '
        'cmbDC001082
        '
        Me.cmbDC001082.Location = New System.Drawing.Point(171, 78)
        Me.cmbDC001082.Name = "cmbDC001082"
        Me.cmbDC001082.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbDC001082.Size = New System.Drawing.Size(164, 20)
        Me.cmbDC001082.TabIndex = 7
        '
        'txtDC001081
        '
        Me.txtDC001081.Location = New System.Drawing.Point(5, 78)
        Me.txtDC001081.Name = "txtDC001081"
        Me.txtDC001081.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDC001081.Properties.MaxLength = 16
        Me.txtDC001081.Size = New System.Drawing.Size(160, 20)
        Me.txtDC001081.TabIndex = 5
        '
        'txtDC001080
        '
        Me.txtDC001080.Location = New System.Drawing.Point(198, 39)
        Me.txtDC001080.Name = "txtDC001080"
        Me.txtDC001080.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDC001080.Properties.MaxLength = 50
        Me.txtDC001080.Size = New System.Drawing.Size(500, 20)
        Me.txtDC001080.TabIndex = 3
        '
        'txtDC001079
        '
        Me.txtDC001079.Location = New System.Drawing.Point(5, 39)
        Me.txtDC001079.Name = "txtDC001079"
        Me.txtDC001079.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDC001079.Properties.MaxLength = 16
        Me.txtDC001079.Size = New System.Drawing.Size(160, 20)
        Me.txtDC001079.TabIndex = 1
        '
        'Label519
        '
        Me.Label519.AutoSize = True
        Me.Label519.Location = New System.Drawing.Point(171, 62)
        Me.Label519.Name = "Label519"
        Me.Label519.Size = New System.Drawing.Size(76, 13)
        Me.Label519.TabIndex = 6
        Me.Label519.Text = "82 - Categoria"
        '
        'Label518
        '
        Me.Label518.AutoSize = True
        Me.Label518.Location = New System.Drawing.Point(5, 62)
        Me.Label518.Name = "Label518"
        Me.Label518.Size = New System.Drawing.Size(101, 13)
        Me.Label518.TabIndex = 4
        Me.Label518.Text = "81 - Codice azienda"
        '
        'Label504
        '
        Me.Label504.BackColor = System.Drawing.Color.Transparent
        Me.Label504.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label504.Location = New System.Drawing.Point(444, 103)
        Me.Label504.Name = "Label504"
        Me.Label504.Size = New System.Drawing.Size(152, 27)
        Me.Label504.TabIndex = 17
        Me.Label504.Text = "88 - Importo altri contributi"
        Me.Label504.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label508
        '
        Me.Label508.AutoSize = True
        Me.Label508.Location = New System.Drawing.Point(195, 23)
        Me.Label508.Name = "Label508"
        Me.Label508.Size = New System.Drawing.Size(192, 13)
        Me.Label508.TabIndex = 2
        Me.Label508.Text = "80 - Denominazione Ente previdenziale"
        '
        'Label509
        '
        Me.Label509.AutoSize = True
        Me.Label509.Location = New System.Drawing.Point(5, 23)
        Me.Label509.Name = "Label509"
        Me.Label509.Size = New System.Drawing.Size(185, 13)
        Me.Label509.TabIndex = 0
        Me.Label509.Text = "79 - Codice fiscale Ente previdenziale"
        '
        'Label510
        '
        Me.Label510.BackColor = System.Drawing.Color.Transparent
        Me.Label510.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label510.Location = New System.Drawing.Point(168, 103)
        Me.Label510.Name = "Label510"
        Me.Label510.Size = New System.Drawing.Size(152, 27)
        Me.Label510.TabIndex = 14
        Me.Label510.Text = "86 - Contributi versati"
        Me.Label510.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label511
        '
        Me.Label511.BackColor = System.Drawing.Color.Transparent
        Me.Label511.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label511.Location = New System.Drawing.Point(13, 103)
        Me.Label511.Name = "Label511"
        Me.Label511.Size = New System.Drawing.Size(152, 27)
        Me.Label511.TabIndex = 12
        Me.Label511.Text = "85 - Contributi a carico del lavoratore trattenuti"
        Me.Label511.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label512
        '
        Me.Label512.BackColor = System.Drawing.Color.Transparent
        Me.Label512.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label512.Location = New System.Drawing.Point(492, 60)
        Me.Label512.Name = "Label512"
        Me.Label512.Size = New System.Drawing.Size(152, 15)
        Me.Label512.TabIndex = 10
        Me.Label512.Text = "84 - Contributi dovuti"
        Me.Label512.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label513
        '
        Me.Label513.BackColor = System.Drawing.Color.Transparent
        Me.Label513.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label513.Location = New System.Drawing.Point(334, 60)
        Me.Label513.Name = "Label513"
        Me.Label513.Size = New System.Drawing.Size(152, 15)
        Me.Label513.TabIndex = 8
        Me.Label513.Text = "83 - Imponibile previdenziale"
        Me.Label513.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'GroupControl40
        '
        Me.GroupControl40.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl40.Controls.Add(Me.chkDC001096)
        Me.GroupControl40.Controls.Add(Me.txtDC001095)
        Me.GroupControl40.Controls.Add(Me.txtDC001094)
        Me.GroupControl40.Controls.Add(Me.txtDC001093)
        Me.GroupControl40.Controls.Add(Me.txtDC001092)
        Me.GroupControl40.Controls.Add(Me.cmbDC001091)
        Me.GroupControl40.Controls.Add(Me.Label263)
        Me.GroupControl40.Controls.Add(Me.Label262)
        Me.GroupControl40.Controls.Add(Me.Label261)
        Me.GroupControl40.Controls.Add(Me.Label260)
        Me.GroupControl40.Controls.Add(Me.Label259)
        Me.GroupControl40.Location = New System.Drawing.Point(4, 253)
        Me.GroupControl40.Name = "GroupControl40"
        Me.GroupControl40.Size = New System.Drawing.Size(1238, 71)
        Me.GroupControl40.TabIndex = 2
        Me.GroupControl40.Text = "DATI ASSICURATIVI INAIL"
        '
        'chkDC001096
        '
        Me.chkDC001096.Location = New System.Drawing.Point(614, 39)
        Me.chkDC001096.Name = "chkDC001096"
        Me.chkDC001096.Properties.Caption = "96 - Personale viaggiante"
        Me.chkDC001096.Size = New System.Drawing.Size(147, 20)
        Me.chkDC001096.TabIndex = 10
        '
        'txtDC001095
        '
        Me.txtDC001095.Location = New System.Drawing.Point(525, 39)
        Me.txtDC001095.Name = "txtDC001095"
        Me.txtDC001095.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDC001095.Properties.MaxLength = 4
        Me.txtDC001095.Size = New System.Drawing.Size(50, 20)
        Me.txtDC001095.TabIndex = 9
        '
        'txtDC001094
        '
        Me.txtDC001094.EditValue = ""
        Me.txtDC001094.Location = New System.Drawing.Point(404, 39)
        Me.txtDC001094.Name = "txtDC001094"
        Me.txtDC001094.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDC001094.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDC001094.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.SimpleMaskManager))
        Me.txtDC001094.Properties.MaskSettings.Set("mask", "00/00")
        Me.txtDC001094.Properties.MaxLength = 7
        Me.txtDC001094.Size = New System.Drawing.Size(59, 20)
        Me.txtDC001094.TabIndex = 7
        '
        'txtDC001093
        '
        Me.txtDC001093.EditValue = ""
        Me.txtDC001093.Location = New System.Drawing.Point(297, 39)
        Me.txtDC001093.Name = "txtDC001093"
        Me.txtDC001093.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDC001093.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDC001093.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.SimpleMaskManager))
        Me.txtDC001093.Properties.MaskSettings.Set("mask", "00/00")
        Me.txtDC001093.Properties.MaxLength = 7
        Me.txtDC001093.Size = New System.Drawing.Size(59, 20)
        Me.txtDC001093.TabIndex = 5
        '
        'txtDC001092
        '
        Me.txtDC001092.EditValue = "0000000000"
        Me.txtDC001092.Location = New System.Drawing.Point(112, 39)
        Me.txtDC001092.Name = "txtDC001092"
        Me.txtDC001092.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDC001092.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDC001092.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDC001092.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.SimpleMaskManager))
        Me.txtDC001092.Properties.MaskSettings.Set("MaskManagerSignature", "ignoreMaskBlank=True")
        Me.txtDC001092.Properties.MaskSettings.Set("mask", "00000000000")
        Me.txtDC001092.Properties.MaskSettings.Set("placeholder", Global.Microsoft.VisualBasic.ChrW(48))
        Me.txtDC001092.Properties.MaxLength = 11
        Me.txtDC001092.Properties.UseMaskAsDisplayFormat = True
        Me.txtDC001092.Size = New System.Drawing.Size(114, 20)
        Me.txtDC001092.TabIndex = 3
        '
        'cmbDC001091
        '
        Me.cmbDC001091.Location = New System.Drawing.Point(5, 39)
        Me.cmbDC001091.Name = "cmbDC001091"
        Me.cmbDC001091.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbDC001091.Size = New System.Drawing.Size(61, 20)
        Me.cmbDC001091.TabIndex = 1
        '
        'Label263
        '
        Me.Label263.AutoSize = True
        Me.Label263.Location = New System.Drawing.Point(502, 23)
        Me.Label263.Name = "Label263"
        Me.Label263.Size = New System.Drawing.Size(103, 13)
        Me.Label263.TabIndex = 8
        Me.Label263.Text = "95 - Codice Comune"
        '
        'Label262
        '
        Me.Label262.AutoSize = True
        Me.Label262.Location = New System.Drawing.Point(387, 23)
        Me.Label262.Name = "Label262"
        Me.Label262.Size = New System.Drawing.Size(110, 13)
        Me.Label262.TabIndex = 6
        Me.Label262.Text = "94 - Data fine GG/MM"
        '
        'Label261
        '
        Me.Label261.AutoSize = True
        Me.Label261.Location = New System.Drawing.Point(266, 23)
        Me.Label261.Name = "Label261"
        Me.Label261.Size = New System.Drawing.Size(115, 13)
        Me.Label261.TabIndex = 4
        Me.Label261.Text = "93 - Data inizio GG/MM"
        '
        'Label260
        '
        Me.Label260.AutoSize = True
        Me.Label260.Location = New System.Drawing.Point(80, 23)
        Me.Label260.Name = "Label260"
        Me.Label260.Size = New System.Drawing.Size(186, 13)
        Me.Label260.TabIndex = 2
        Me.Label260.Text = "92 - Posizione assicurativa territoriale"
        '
        'Label259
        '
        Me.Label259.AutoSize = True
        Me.Label259.Location = New System.Drawing.Point(5, 23)
        Me.Label259.Name = "Label259"
        Me.Label259.Size = New System.Drawing.Size(70, 13)
        Me.Label259.TabIndex = 0
        Me.Label259.Text = "91 - Qualifica"
        '
        'UiTabPageG16
        '
        Me.UiTabPageG16.Controls.Add(Me.GroupControl42)
        Me.UiTabPageG16.Controls.Add(Me.GroupControl41)
        Me.UiTabPageG16.Controls.Add(Me.GroupControl29)
        Me.UiTabPageG16.Name = "UiTabPageG16"
        Me.UiTabPageG16.Size = New System.Drawing.Size(1244, 544)
        Me.UiTabPageG16.Text = "T.F.R.  pag.16"
        '
        'GroupControl42
        '
        Me.GroupControl42.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl42.Controls.Add(Me.txtDF001834)
        Me.GroupControl42.Controls.Add(Me.txtDF001833)
        Me.GroupControl42.Controls.Add(Me.txtDF001832)
        Me.GroupControl42.Controls.Add(Me.txtDF001831)
        Me.GroupControl42.Controls.Add(Me.txtDF001830)
        Me.GroupControl42.Controls.Add(Me.txtDF001829)
        Me.GroupControl42.Controls.Add(Me.txtDF001828)
        Me.GroupControl42.Controls.Add(Me.txtDF001827)
        Me.GroupControl42.Controls.Add(Me.txtDF001826)
        Me.GroupControl42.Controls.Add(Me.txtDF001825)
        Me.GroupControl42.Controls.Add(Me.txtDF001824)
        Me.GroupControl42.Controls.Add(Me.txtDF001823)
        Me.GroupControl42.Controls.Add(Me.txtDF001B22)
        Me.GroupControl42.Controls.Add(Me.txtDF001A22)
        Me.GroupControl42.Controls.Add(Me.txtDF001B21)
        Me.GroupControl42.Controls.Add(Me.txtDF001A21)
        Me.GroupControl42.Controls.Add(Me.txtDF001B20)
        Me.GroupControl42.Controls.Add(Me.txtDF001A20)
        Me.GroupControl42.Controls.Add(Me.Label534)
        Me.GroupControl42.Controls.Add(Me.Label533)
        Me.GroupControl42.Controls.Add(Me.Label529)
        Me.GroupControl42.Controls.Add(Me.Label530)
        Me.GroupControl42.Controls.Add(Me.Label531)
        Me.GroupControl42.Controls.Add(Me.Label532)
        Me.GroupControl42.Controls.Add(Me.Label528)
        Me.GroupControl42.Controls.Add(Me.Label527)
        Me.GroupControl42.Controls.Add(Me.Label526)
        Me.GroupControl42.Controls.Add(Me.Label525)
        Me.GroupControl42.Controls.Add(Me.Label524)
        Me.GroupControl42.Controls.Add(Me.Label523)
        Me.GroupControl42.Controls.Add(Me.Label520)
        Me.GroupControl42.Controls.Add(Me.Label521)
        Me.GroupControl42.Controls.Add(Me.Label522)
        Me.GroupControl42.Controls.Add(Me.Label514)
        Me.GroupControl42.Controls.Add(Me.Label515)
        Me.GroupControl42.Controls.Add(Me.Label516)
        Me.GroupControl42.Controls.Add(Me.Label505)
        Me.GroupControl42.Controls.Add(Me.Label506)
        Me.GroupControl42.Controls.Add(Me.Label507)
        Me.GroupControl42.Controls.Add(Me.Label503)
        Me.GroupControl42.Location = New System.Drawing.Point(3, 290)
        Me.GroupControl42.Name = "GroupControl42"
        Me.GroupControl42.Size = New System.Drawing.Size(1238, 191)
        Me.GroupControl42.TabIndex = 3
        Me.GroupControl42.Text = "INDENNITÀ EQUIPOLLENTI ED ALTRE INDENNITÀ"
        '
        'txtDF001834
        '
        Me.txtDF001834.Location = New System.Drawing.Point(473, 153)
        Me.txtDF001834.Name = "txtDF001834"
        Me.txtDF001834.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001834.Properties.MaxLength = 16
        Me.txtDF001834.Size = New System.Drawing.Size(160, 20)
        Me.txtDF001834.TabIndex = 39
        '
        'txtDF001833
        '
        Me.txtDF001833.Location = New System.Drawing.Point(317, 153)
        Me.txtDF001833.Name = "txtDF001833"
        Me.txtDF001833.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001833.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDF001833.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001833.Properties.MaxLength = 4
        Me.txtDF001833.Size = New System.Drawing.Size(40, 20)
        Me.txtDF001833.TabIndex = 37
        '
        'txtDF001832
        '
        Me.txtDF001832.EditValue = CType(0, Decimal)
        Me.txtDF001832.Location = New System.Drawing.Point(200, 153)
        Me.txtDF001832.Name = "txtDF001832"
        Me.txtDF001832.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001832.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDF001832.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001832.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDF001832.Properties.MaskSettings.Set("mask", "n")
        Me.txtDF001832.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDF001832.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDF001832.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDF001832.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDF001832.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDF001832.Properties.MaxLength = 11
        Me.txtDF001832.Properties.NullText = "0"
        Me.txtDF001832.Properties.NullValuePrompt = "0"
        Me.txtDF001832.Properties.UseMaskAsDisplayFormat = True
        Me.txtDF001832.Size = New System.Drawing.Size(100, 20)
        Me.txtDF001832.TabIndex = 35
        '
        'txtDF001831
        '
        Me.txtDF001831.Location = New System.Drawing.Point(163, 153)
        Me.txtDF001831.Name = "txtDF001831"
        Me.txtDF001831.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001831.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDF001831.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001831.Properties.MaxLength = 1
        Me.txtDF001831.Size = New System.Drawing.Size(24, 20)
        Me.txtDF001831.TabIndex = 33
        '
        'txtDF001830
        '
        Me.txtDF001830.EditValue = CType(0, Decimal)
        Me.txtDF001830.Location = New System.Drawing.Point(23, 153)
        Me.txtDF001830.Name = "txtDF001830"
        Me.txtDF001830.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001830.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDF001830.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001830.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDF001830.Properties.MaskSettings.Set("mask", "n")
        Me.txtDF001830.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDF001830.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDF001830.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDF001830.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDF001830.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDF001830.Properties.MaxLength = 11
        Me.txtDF001830.Properties.NullText = "0"
        Me.txtDF001830.Properties.NullValuePrompt = "0"
        Me.txtDF001830.Properties.UseMaskAsDisplayFormat = True
        Me.txtDF001830.Size = New System.Drawing.Size(100, 20)
        Me.txtDF001830.TabIndex = 31
        '
        'txtDF001829
        '
        Me.txtDF001829.Location = New System.Drawing.Point(768, 84)
        Me.txtDF001829.Name = "txtDF001829"
        Me.txtDF001829.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001829.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDF001829.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001829.Properties.MaxLength = 4
        Me.txtDF001829.Size = New System.Drawing.Size(40, 20)
        Me.txtDF001829.TabIndex = 20
        '
        'txtDF001828
        '
        Me.txtDF001828.EditValue = CType(0, Decimal)
        Me.txtDF001828.Location = New System.Drawing.Point(652, 84)
        Me.txtDF001828.Name = "txtDF001828"
        Me.txtDF001828.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001828.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDF001828.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001828.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDF001828.Properties.MaskSettings.Set("mask", "n")
        Me.txtDF001828.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDF001828.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDF001828.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDF001828.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDF001828.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDF001828.Properties.MaxLength = 11
        Me.txtDF001828.Properties.NullText = "0"
        Me.txtDF001828.Properties.NullValuePrompt = "0"
        Me.txtDF001828.Properties.UseMaskAsDisplayFormat = True
        Me.txtDF001828.Size = New System.Drawing.Size(100, 20)
        Me.txtDF001828.TabIndex = 18
        '
        'txtDF001827
        '
        Me.txtDF001827.EditValue = "0"
        Me.txtDF001827.Location = New System.Drawing.Point(608, 84)
        Me.txtDF001827.Name = "txtDF001827"
        Me.txtDF001827.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001827.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDF001827.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001827.Properties.MaxLength = 99
        Me.txtDF001827.Properties.NullText = "0"
        Me.txtDF001827.Properties.NullValuePrompt = "0"
        Me.txtDF001827.Properties.UseMaskAsDisplayFormat = True
        Me.txtDF001827.Size = New System.Drawing.Size(38, 20)
        Me.txtDF001827.TabIndex = 16
        '
        'txtDF001826
        '
        Me.txtDF001826.EditValue = "0"
        Me.txtDF001826.Location = New System.Drawing.Point(554, 84)
        Me.txtDF001826.Name = "txtDF001826"
        Me.txtDF001826.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDF001826.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDF001826.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001826.Properties.MaxLength = 99
        Me.txtDF001826.Properties.NullText = "0"
        Me.txtDF001826.Properties.NullValuePrompt = "0"
        Me.txtDF001826.Properties.UseMaskAsDisplayFormat = True
        Me.txtDF001826.Size = New System.Drawing.Size(38, 20)
        Me.txtDF001826.TabIndex = 15
        '
        'txtDF001825
        '
        Me.txtDF001825.Location = New System.Drawing.Point(518, 84)
        Me.txtDF001825.Name = "txtDF001825"
    End Sub

End Class
