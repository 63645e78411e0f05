Partial Class frmCU
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCU))
        CType(Me.txtDB001021.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001021.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001021.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Zero)
        CType(Me.txtDB001021.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(System.Decimal))
        Me.txtDB001021.Properties.MaxLength = 11
        Me.txtDB001021.Properties.NullText = "0"
        Me.txtDB001021.Properties.NullValuePrompt = "0"
        Me.txtDB001021.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001021.Size = New System.Drawing.Size(143, 20)
        Me.txtDB001021.TabIndex = 1
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.Color.Transparent
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(484, 221)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(180, 17)
        Me.Label48.TabIndex = 32
        Me.Label48.Text = "36 - su trattenute 2025 in acconto"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(315, 221)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(152, 17)
        Me.Label47.TabIndex = 30
        Me.Label47.Text = "35 - su trattenute 2025 a saldo"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.Transparent
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(315, 143)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(152, 34)
        Me.Label46.TabIndex = 23
        Me.Label46.Text = "32 - Addizionale regionale sospesa per trattenute 2025"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label319
        '
        Me.Label319.BackColor = System.Drawing.Color.Transparent
        Me.Label319.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label319.Location = New System.Drawing.Point(628, 101)
        Me.Label319.Name = "Label319"
        Me.Label319.Size = New System.Drawing.Size(152, 16)
        Me.Label319.TabIndex = 17
        Me.Label319.Text = "29 - Acconto 2026"
        Me.Label319.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label318
        '
        Me.Label318.BackColor = System.Drawing.Color.Transparent
        Me.Label318.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label318.Location = New System.Drawing.Point(473, 101)
        Me.Label318.Name = "Label318"
        Me.Label318.Size = New System.Drawing.Size(152, 16)
        Me.Label318.TabIndex = 15
        Me.Label318.Text = "28 - Rapporti cessati 2025"
        Me.Label318.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label317
        '
        Me.Label317.BackColor = System.Drawing.Color.Transparent
        Me.Label317.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label317.Location = New System.Drawing.Point(470, 23)
        Me.Label317.Name = "Label317"
        Me.Label317.Size = New System.Drawing.Size(152, 34)
        Me.Label317.TabIndex = 6
        Me.Label317.Text = "24 - Addizionale regionale 2025 rapporti cessati"
        Me.Label317.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label316
        '
        Me.Label316.BackColor = System.Drawing.Color.Transparent
        Me.Label316.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label316.Location = New System.Drawing.Point(315, 23)
        Me.Label316.Name = "Label316"
        Me.Label316.Size = New System.Drawing.Size(146, 34)
        Me.Label316.TabIndex = 4
        Me.Label316.Text = "23 - Addizionale regionale 2024 trattenuta nel 2025"
        Me.Label316.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(5, 206)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(828, 15)
        Me.Label42.TabIndex = 25
        Me.Label42.Text = resources.GetString("Label42.Text")
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(11, 83)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(816, 18)
        Me.Label41.TabIndex = 8
        Me.Label41.Text = resources.GetString("Label41.Text")
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(160, 221)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(152, 17)
        Me.Label40.TabIndex = 28
        Me.Label40.Text = "34 - Saldo 2025"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(5, 221)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(152, 17)
        Me.Label39.TabIndex = 26
        Me.Label39.Text = "33 - Acconto 2025"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(160, 143)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(152, 34)
        Me.Label38.TabIndex = 21
        Me.Label38.Text = "31 - Addizionale regionale all’Irpef sospesa"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(5, 143)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(152, 34)
        Me.Label37.TabIndex = 19
        Me.Label37.Text = "30 - Ritenute Irpef sospese"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(318, 101)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(152, 16)
        Me.Label36.TabIndex = 13
        Me.Label36.Text = "27 - Saldo 2025"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(163, 101)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(152, 16)
        Me.Label35.TabIndex = 11
        Me.Label35.Text = "26 - Acconto 2025"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(8, 101)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(152, 16)
        Me.Label34.TabIndex = 9
        Me.Label34.Text = "25 - Saldo 2024"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(154, 23)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(143, 34)
        Me.Label33.TabIndex = 2
        Me.Label33.Text = "22 - Addizionale regionale all’Irpef"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(5, 23)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(143, 34)
        Me.Label32.TabIndex = 0
        Me.Label32.Text = "21 - Ritenute Irpef"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiTabPageG2
        '
        Me.UiTabPageG2.Controls.Add(Me.GroupControl12)
        Me.UiTabPageG2.Name = "UiTabPageG2"
        Me.UiTabPageG2.Size = New System.Drawing.Size(1244, 544)
        Me.UiTabPageG2.Text = "FISCALI pag.2"
        '
        'GroupControl12
        '
        Me.GroupControl12.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl12.Controls.Add(Me.txtDB001153)
        Me.GroupControl12.Controls.Add(Me.txtDB001152)
        Me.GroupControl12.Controls.Add(Me.txtDB001151)
        Me.GroupControl12.Controls.Add(Me.txtDB001143)
        Me.GroupControl12.Controls.Add(Me.txtDB001142)
        Me.GroupControl12.Controls.Add(Me.txtDB001141)
        Me.GroupControl12.Controls.Add(Me.txtDB001133)
        Me.GroupControl12.Controls.Add(Me.txtDB001132)
        Me.GroupControl12.Controls.Add(Me.txtDB001131)
        Me.GroupControl12.Controls.Add(Me.txtDB001127)
        Me.GroupControl12.Controls.Add(Me.chkDB001128)
        Me.GroupControl12.Controls.Add(Me.txtDB001126)
        Me.GroupControl12.Controls.Add(Me.txtDB001125)
        Me.GroupControl12.Controls.Add(Me.txtDB001124)
        Me.GroupControl12.Controls.Add(Me.txtDB001122)
        Me.GroupControl12.Controls.Add(Me.txtDB001121)
        Me.GroupControl12.Controls.Add(Me.txtDB001112)
        Me.GroupControl12.Controls.Add(Me.txtDB001111)
        Me.GroupControl12.Controls.Add(Me.txtDB001102)
        Me.GroupControl12.Controls.Add(Me.txtDB001101)
        Me.GroupControl12.Controls.Add(Me.txtDB001094)
        Me.GroupControl12.Controls.Add(Me.txtDB001093)
        Me.GroupControl12.Controls.Add(Me.txtDB001092)
        Me.GroupControl12.Controls.Add(Me.txtDB001091)
        Me.GroupControl12.Controls.Add(Me.txtDB001085)
        Me.GroupControl12.Controls.Add(Me.txtDB001084)
        Me.GroupControl12.Controls.Add(Me.txtDB001083)
        Me.GroupControl12.Controls.Add(Me.txtDB001082)
        Me.GroupControl12.Controls.Add(Me.txtDB001081)
        Me.GroupControl12.Controls.Add(Me.txtDB001075)
        Me.GroupControl12.Controls.Add(Me.txtDB001074)
        Me.GroupControl12.Controls.Add(Me.txtDB001073)
        Me.GroupControl12.Controls.Add(Me.txtDB001072)
        Me.GroupControl12.Controls.Add(Me.txtDB001071)
        Me.GroupControl12.Controls.Add(Me.txtDB001064)
        Me.GroupControl12.Controls.Add(Me.txtDB001063)
        Me.GroupControl12.Controls.Add(Me.txtDB001062)
        Me.GroupControl12.Controls.Add(Me.txtDB001061)
        Me.GroupControl12.Controls.Add(Me.txtDB001055)
        Me.GroupControl12.Controls.Add(Me.txtDB001054)
        Me.GroupControl12.Controls.Add(Me.chkDB001123)
        Me.GroupControl12.Controls.Add(Me.chkDB001052)
        Me.GroupControl12.Controls.Add(Me.cmbDB001051)
        Me.GroupControl12.Controls.Add(Me.Label356)
        Me.GroupControl12.Controls.Add(Me.Label357)
        Me.GroupControl12.Controls.Add(Me.Label358)
        Me.GroupControl12.Controls.Add(Me.Label359)
        Me.GroupControl12.Controls.Add(Me.Label355)
        Me.GroupControl12.Controls.Add(Me.Label352)
        Me.GroupControl12.Controls.Add(Me.Label353)
        Me.GroupControl12.Controls.Add(Me.Label354)
        Me.GroupControl12.Controls.Add(Me.Label351)
        Me.GroupControl12.Controls.Add(Me.Label350)
        Me.GroupControl12.Controls.Add(Me.Label349)
        Me.GroupControl12.Controls.Add(Me.Label348)
        Me.GroupControl12.Controls.Add(Me.Label702)
        Me.GroupControl12.Controls.Add(Me.Label701)
        Me.GroupControl12.Controls.Add(Me.Label347)
        Me.GroupControl12.Controls.Add(Me.Label346)
        Me.GroupControl12.Controls.Add(Me.Label345)
        Me.GroupControl12.Controls.Add(Me.Label344)
        Me.GroupControl12.Controls.Add(Me.Label343)
        Me.GroupControl12.Controls.Add(Me.Label341)
        Me.GroupControl12.Controls.Add(Me.Label342)
        Me.GroupControl12.Controls.Add(Me.Label340)
        Me.GroupControl12.Controls.Add(Me.Label681)
        Me.GroupControl12.Controls.Add(Me.Label680)
        Me.GroupControl12.Controls.Add(Me.Label679)
        Me.GroupControl12.Controls.Add(Me.Label329)
        Me.GroupControl12.Controls.Add(Me.Label330)
        Me.GroupControl12.Controls.Add(Me.Label331)
        Me.GroupControl12.Controls.Add(Me.Label332)
        Me.GroupControl12.Controls.Add(Me.Label333)
        Me.GroupControl12.Controls.Add(Me.Label323)
        Me.GroupControl12.Controls.Add(Me.Label324)
        Me.GroupControl12.Controls.Add(Me.Label325)
        Me.GroupControl12.Controls.Add(Me.Label326)
        Me.GroupControl12.Controls.Add(Me.Label327)
        Me.GroupControl12.Controls.Add(Me.Label328)
        Me.GroupControl12.Controls.Add(Me.Label322)
        Me.GroupControl12.Controls.Add(Me.Label51)
        Me.GroupControl12.Controls.Add(Me.Label52)
        Me.GroupControl12.Controls.Add(Me.Label53)
        Me.GroupControl12.Controls.Add(Me.Label320)
        Me.GroupControl12.Controls.Add(Me.Label321)
        Me.GroupControl12.Controls.Add(Me.Label50)
        Me.GroupControl12.Controls.Add(Me.Label59)
        Me.GroupControl12.Controls.Add(Me.Label60)
        Me.GroupControl12.Controls.Add(Me.Label61)
        Me.GroupControl12.Controls.Add(Me.Label62)
        Me.GroupControl12.Controls.Add(Me.Label49)
        Me.GroupControl12.Location = New System.Drawing.Point(2, 3)
        Me.GroupControl12.Name = "GroupControl12"
        Me.GroupControl12.Size = New System.Drawing.Size(1232, 519)
        Me.GroupControl12.TabIndex = 0
        Me.GroupControl12.Text = "ASSISTENZA FISCALE 730/2025 DICHIARANTE"
        '
        'txtDB001153
        '
        Me.txtDB001153.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001153.Location = New System.Drawing.Point(720, 443)
        Me.txtDB001153.Name = "txtDB001153"
        Me.txtDB001153.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001153.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001153.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001153.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001153.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001153.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001153.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001153.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001153.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Zero)
        CType(Me.txtDB001153.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(System.Decimal))
        Me.txtDB001153.Properties.MaxLength = 11
        Me.txtDB001153.Properties.NullText = "0"
        Me.txtDB001153.Properties.NullValuePrompt = "0"
        Me.txtDB001153.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001153.Size = New System.Drawing.Size(116, 20)
        Me.txtDB001153.TabIndex = 90
        '
        'txtDB001152
        '
        Me.txtDB001152.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001152.Location = New System.Drawing.Point(588, 443)
        Me.txtDB001152.Name = "txtDB001152"
        Me.txtDB001152.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001152.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001152.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001152.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001152.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001152.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001152.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001152.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001152.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Zero)
        CType(Me.txtDB001152.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(System.Decimal))
        Me.txtDB001152.Properties.MaxLength = 11
        Me.txtDB001152.Properties.NullText = "0"
        Me.txtDB001152.Properties.NullValuePrompt = "0"
        Me.txtDB001152.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001152.Size = New System.Drawing.Size(116, 20)
        Me.txtDB001152.TabIndex = 88
        '
        'txtDB001151
        '
        Me.txtDB001151.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001151.Location = New System.Drawing.Point(451, 443)
        Me.txtDB001151.Name = "txtDB001151"
        Me.txtDB001151.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001151.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001151.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001151.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001151.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001151.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001151.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001151.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001151.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Zero)
        CType(Me.txtDB001151.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(System.Decimal))
        Me.txtDB001151.Properties.MaxLength = 11
        Me.txtDB001151.Properties.NullText = "0"
        Me.txtDB001151.Properties.NullValuePrompt = "0"
        Me.txtDB001151.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001151.Size = New System.Drawing.Size(116, 20)
        Me.txtDB001151.TabIndex = 86
        '
        'txtDB001143
        '
        Me.txtDB001143.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001143.Location = New System.Drawing.Point(276, 443)
        Me.txtDB001143.Name = "txtDB001143"
        Me.txtDB001143.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001143.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001143.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001143.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001143.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001143.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001143.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001143.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001143.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Zero)
        CType(Me.txtDB001143.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(System.Decimal))
        Me.txtDB001143.Properties.MaxLength = 11
        Me.txtDB001143.Properties.NullText = "0"
        Me.txtDB001143.Properties.NullValuePrompt = "0"
        Me.txtDB001143.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001143.Size = New System.Drawing.Size(116, 20)
        Me.txtDB001143.TabIndex = 83
        '
        'txtDB001142
        '
        Me.txtDB001142.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001142.Location = New System.Drawing.Point(144, 443)
        Me.txtDB001142.Name = "txtDB001142"
        Me.txtDB001142.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001142.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001142.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001142.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001142.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001142.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001142.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001142.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001142.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Zero)
        CType(Me.txtDB001142.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(System.Decimal))
        Me.txtDB001142.Properties.MaxLength = 11
        Me.txtDB001142.Properties.NullText = "0"
        Me.txtDB001142.Properties.NullValuePrompt = "0"
        Me.txtDB001142.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001142.Size = New System.Drawing.Size(116, 20)
        Me.txtDB001142.TabIndex = 81
        '
        'txtDB001141
        '
        Me.txtDB001141.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001141.Location = New System.Drawing.Point(7, 443)
        Me.txtDB001141.Name = "txtDB001141"
        Me.txtDB001141.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001141.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001141.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001141.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001141.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001141.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001141.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001141.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001141.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Zero)
        CType(Me.txtDB001141.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(System.Decimal))
        Me.txtDB001141.Properties.MaxLength = 11
        Me.txtDB001141.Properties.NullText = "0"
        Me.txtDB001141.Properties.NullValuePrompt = "0"
        Me.txtDB001141.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001141.Size = New System.Drawing.Size(116, 20)
        Me.txtDB001141.TabIndex = 79
        '
        'txtDB001133
        '
        Me.txtDB001133.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001133.Location = New System.Drawing.Point(990, 383)
        Me.txtDB001133.Name = "txtDB001133"
        Me.txtDB001133.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001133.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001133.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001133.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001133.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001133.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001133.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001133.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001133.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Zero)
        CType(Me.txtDB001133.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(System.Decimal))
        Me.txtDB001133.Properties.MaxLength = 11
        Me.txtDB001133.Properties.NullText = "0"
        Me.txtDB001133.Properties.NullValuePrompt = "0"
        Me.txtDB001133.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001133.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001133.TabIndex = 76
        '
        'txtDB001132
        '
        Me.txtDB001132.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001132.Location = New System.Drawing.Point(844, 383)
        Me.txtDB001132.Name = "txtDB001132"
        Me.txtDB001132.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001132.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001132.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001132.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001132.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001132.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001132.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001132.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001132.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Zero)
        CType(Me.txtDB001132.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(System.Decimal))
        Me.txtDB001132.Properties.MaxLength = 11
        Me.txtDB001132.Properties.NullText = "0"
        Me.txtDB001132.Properties.NullValuePrompt = "0"
        Me.txtDB001132.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001132.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001132.TabIndex = 74
        '
        'txtDB001131
        '
        Me.txtDB001131.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001131.Location = New System.Drawing.Point(698, 383)
        Me.txtDB001131.Name = "txtDB001131"
        Me.txtDB001131.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001131.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001131.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001131.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001131.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001131.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001131.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001131.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001131.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Zero)
        CType(Me.txtDB001131.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(System.Decimal))
        Me.txtDB001131.Properties.MaxLength = 11
        Me.txtDB001131.Properties.NullText = "0"
        Me.txtDB001131.Properties.NullValuePrompt = "0"
        Me.txtDB001131.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001131.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001131.TabIndex = 72
        '
        'txtDB001127
        '
        Me.txtDB001127.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001127.Location = New System.Drawing.Point(376, 383)
        Me.txtDB001127.Name = "txtDB001127"
        Me.txtDB001127.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001127.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001127.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001127.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001127.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001127.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001127.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001127.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001127.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Zero)
        CType(Me.txtDB001127.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(System.Decimal))
        Me.txtDB001127.Properties.MaxLength = 11
        Me.txtDB001127.Properties.NullText = "0"
        Me.txtDB001127.Properties.NullValuePrompt = "0"
        Me.txtDB001127.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001127.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001127.TabIndex = 69
        '
        'chkDB001128
        '
        Me.chkDB001128.Location = New System.Drawing.Point(531, 360)
        Me.chkDB001128.Name = "chkDB001128"
        Me.chkDB001128.Properties.Caption = "128 - Richiesta di minor acconto"
        Me.chkDB001128.Size = New System.Drawing.Size(183, 20)
        Me.chkDB001128.TabIndex = 70
        '
        'txtDB001126
        '
        Me.txtDB001126.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001126.Location = New System.Drawing.Point(230, 383)
        Me.txtDB001126.Name = "txtDB001126"
        Me.txtDB001126.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001126.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001126.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001126.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001126.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001126.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001126.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001126.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001126.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Zero)
        CType(Me.txtDB001126.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(System.Decimal))
        Me.txtDB001126.Properties.MaxLength = 11
        Me.txtDB001126.Properties.NullText = "0"
        Me.txtDB001126.Properties.NullValuePrompt = "0"
        Me.txtDB001126.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001126.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001126.TabIndex = 67
        '
        'txtDB001125
        '
        Me.txtDB001125.EditValue = ""
        Me.txtDB001125.Location = New System.Drawing.Point(157, 383)
        Me.txtDB001125.Name = "txtDB001125"
        Me.txtDB001125.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001125.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDB001125.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001125.Properties.MaxLength = 99
        Me.txtDB001125.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001125.Size = New System.Drawing.Size(50, 20)
        Me.txtDB001125.TabIndex = 65
        '
        'txtDB001124
        '
        Me.txtDB001124.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001124.Location = New System.Drawing.Point(5, 383)
        Me.txtDB001124.Name = "txtDB001124"
        Me.txtDB001124.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001124.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001124.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001124.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001124.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001124.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001124.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001124.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001124.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Zero)
        CType(Me.txtDB001124.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(System.Decimal))
        Me.txtDB001124.Properties.MaxLength = 11
        Me.txtDB001124.Properties.NullText = "0"
        Me.txtDB001124.Properties.NullValuePrompt = "0"
        Me.txtDB001124.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001124.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001124.TabIndex = 63
        '
        'txtDB001122
        '
        Me.txtDB001122.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001122.Location = New System.Drawing.Point(787, 325)
        Me.txtDB001122.Name = "txtDB001122"
        Me.txtDB001122.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001122.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001122.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001122.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001122.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001122.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001122.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001122.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001122.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Zero)
        CType(Me.txtDB001122.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(System.Decimal))
        Me.txtDB001122.Properties.MaxLength = 11
        Me.txtDB001122.Properties.NullText = "0"
        Me.txtDB001122.Properties.NullValuePrompt = "0"
        Me.txtDB001122.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001122.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001122.TabIndex = 60
        '
        'txtDB001121
        '
        Me.txtDB001121.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001121.Location = New System.Drawing.Point(630, 323)
        Me.txtDB001121.Name = "txtDB001121"
        Me.txtDB001121.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001121.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001121.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001121.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001121.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001121.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001121.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001121.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001121.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Zero)
        CType(Me.txtDB001121.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(System.Decimal))
        Me.txtDB001121.Properties.MaxLength = 11
        Me.txtDB001121.Properties.NullText = "0"
        Me.txtDB001121.Properties.NullValuePrompt = "0"
        Me.txtDB001121.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001121.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001121.TabIndex = 58
        '
        'txtDB001112
        '
        Me.txtDB001112.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001112.Location = New System.Drawing.Point(470, 325)
        Me.txtDB001112.Name = "txtDB001112"
        Me.txtDB001112.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001112.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001112.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001112.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001112.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001112.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001112.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001112.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001112.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Zero)
        CType(Me.txtDB001112.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(System.Decimal))
        Me.txtDB001112.Properties.MaxLength = 11
        Me.txtDB001112.Properties.NullText = "0"
        Me.txtDB001112.Properties.NullValuePrompt = "0"
        Me.txtDB001112.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001112.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001112.TabIndex = 56
        '
        'txtDB001111
        '
        Me.txtDB001111.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001111.Location = New System.Drawing.Point(317, 325)
        Me.txtDB001111.Name = "txtDB001111"
        Me.txtDB001111.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001111.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001111.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
    End Sub

End Class
