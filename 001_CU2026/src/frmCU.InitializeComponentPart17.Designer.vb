Partial Class frmCU
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart17()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCU))
        Me.Label159.TabIndex = 1
        Me.Label159.Text = "481 - Totale redditi"
        Me.Label159.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.UiTabPageG7.Controls.Add(Me.GroupControl22)
        Me.UiTabPageG7.Controls.Add(Me.GroupControl21)
        Me.UiTabPageG7.Name = "UiTabPageG7"
        Me.UiTabPageG7.Size = New System.Drawing.Size(1244, 544)
        Me.UiTabPageG7.Text = "FISCALI pag.7"
        Me.GroupControl22.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl22.Controls.Add(Me.Label934)
        Me.GroupControl22.Controls.Add(Me.txtDB001570)
        Me.GroupControl22.Controls.Add(Me.txtDB001569)
        Me.GroupControl22.Controls.Add(Me.txtDB001568)
        Me.GroupControl22.Controls.Add(Me.txtDB001567)
        Me.GroupControl22.Controls.Add(Me.txtDB001566)
        Me.GroupControl22.Controls.Add(Me.txtDB001565)
        Me.GroupControl22.Controls.Add(Me.Label459)
        Me.GroupControl22.Controls.Add(Me.Label458)
        Me.GroupControl22.Controls.Add(Me.Label453)
        Me.GroupControl22.Controls.Add(Me.Label454)
        Me.GroupControl22.Controls.Add(Me.Label455)
        Me.GroupControl22.Controls.Add(Me.Label456)
        Me.GroupControl22.Controls.Add(Me.txtDB001563)
        Me.GroupControl22.Controls.Add(Me.txtDB001562)
        Me.GroupControl22.Controls.Add(Me.chkDB001564)
        Me.GroupControl22.Controls.Add(Me.Label932)
        Me.GroupControl22.Controls.Add(Me.Label933)
        Me.GroupControl22.Controls.Add(Me.Label931)
        Me.GroupControl22.Controls.Add(Me.txtDB001561)
        Me.GroupControl22.Controls.Add(Me.Label930)
        Me.GroupControl22.Controls.Add(Me.txtDB001560)
        Me.GroupControl22.Controls.Add(Me.txtDB001559)
        Me.GroupControl22.Controls.Add(Me.Label927)
        Me.GroupControl22.Controls.Add(Me.Label928)
        Me.GroupControl22.Controls.Add(Me.Label929)
        Me.GroupControl22.Controls.Add(Me.txtDB001558)
        Me.GroupControl22.Controls.Add(Me.txtDB001557)
        Me.GroupControl22.Controls.Add(Me.Label925)
        Me.GroupControl22.Controls.Add(Me.Label926)
        Me.GroupControl22.Controls.Add(Me.txtDB001544)
        Me.GroupControl22.Controls.Add(Me.Label924)
        Me.GroupControl22.Controls.Add(Me.txtDB001536)
        Me.GroupControl22.Controls.Add(Me.Label923)
        Me.GroupControl22.Controls.Add(Me.txtDB001556)
        Me.GroupControl22.Controls.Add(Me.txtDB001554)
        Me.GroupControl22.Controls.Add(Me.cmbDB001555)
        Me.GroupControl22.Controls.Add(Me.cmbDB001553)
        Me.GroupControl22.Controls.Add(Me.txtDB001552)
        Me.GroupControl22.Controls.Add(Me.txtDB001551)
        Me.GroupControl22.Controls.Add(Me.txtDB001550)
        Me.GroupControl22.Controls.Add(Me.txtDB001549)
        Me.GroupControl22.Controls.Add(Me.txtDB001548)
        Me.GroupControl22.Controls.Add(Me.txtDB001547)
        Me.GroupControl22.Controls.Add(Me.txtDB001546)
        Me.GroupControl22.Controls.Add(Me.txtDB001545)
        Me.GroupControl22.Controls.Add(Me.txtDB001543)
        Me.GroupControl22.Controls.Add(Me.txtDB001542)
        Me.GroupControl22.Controls.Add(Me.txtDB001541)
        Me.GroupControl22.Controls.Add(Me.cmbDB001538)
        Me.GroupControl22.Controls.Add(Me.txtDB001537)
        Me.GroupControl22.Controls.Add(Me.txtDB001540)
        Me.GroupControl22.Controls.Add(Me.txtDB001539)
        Me.GroupControl22.Controls.Add(Me.txtDB001535)
        Me.GroupControl22.Controls.Add(Me.txtDB001534)
        Me.GroupControl22.Controls.Add(Me.txtDB001533)
        Me.GroupControl22.Controls.Add(Me.txtDB001532)
        Me.GroupControl22.Controls.Add(Me.txtDB001531)
        Me.GroupControl22.Controls.Add(Me.Label495)
        Me.GroupControl22.Controls.Add(Me.Label496)
        Me.GroupControl22.Controls.Add(Me.Label497)
        Me.GroupControl22.Controls.Add(Me.Label498)
        Me.GroupControl22.Controls.Add(Me.Label494)
        Me.GroupControl22.Controls.Add(Me.Label493)
        Me.GroupControl22.Controls.Add(Me.Label492)
        Me.GroupControl22.Controls.Add(Me.Label491)
        Me.GroupControl22.Controls.Add(Me.Label452)
        Me.GroupControl22.Controls.Add(Me.Label457)
        Me.GroupControl22.Controls.Add(Me.Label461)
        Me.GroupControl22.Controls.Add(Me.Label462)
        Me.GroupControl22.Controls.Add(Me.Label463)
        Me.GroupControl22.Controls.Add(Me.Label464)
        Me.GroupControl22.Controls.Add(Me.Label465)
        Me.GroupControl22.Controls.Add(Me.Label466)
        Me.GroupControl22.Controls.Add(Me.Label467)
        Me.GroupControl22.Controls.Add(Me.Label468)
        Me.GroupControl22.Controls.Add(Me.Label469)
        Me.GroupControl22.Controls.Add(Me.Label470)
        Me.GroupControl22.Controls.Add(Me.Label471)
        Me.GroupControl22.Controls.Add(Me.Label472)
        Me.GroupControl22.Controls.Add(Me.Label473)
        Me.GroupControl22.Controls.Add(Me.Label474)
        Me.GroupControl22.Controls.Add(Me.Label475)
        Me.GroupControl22.Controls.Add(Me.Label476)
        Me.GroupControl22.Controls.Add(Me.Label477)
        Me.GroupControl22.Location = New System.Drawing.Point(3, 138)
        Me.GroupControl22.Name = "GroupControl22"
        Me.GroupControl22.Size = New System.Drawing.Size(1231, 396)
        Me.GroupControl22.TabIndex = 1
        Me.GroupControl22.Text = "DATI RELATIVI AI CONGUAGLI"
        Me.Label934.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label934.Location = New System.Drawing.Point(12, 331)
        Me.Label934.Name = "Label934"
        Me.Label934.Size = New System.Drawing.Size(860, 18)
        Me.Label934.TabIndex = 96
        Me.Label934.Text = resources.GetString("Label934.Text")
        Me.Label934.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.txtDB001570.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001570.Location = New System.Drawing.Point(735, 369)
        Me.txtDB001570.Name = "txtDB001570"
        Me.txtDB001570.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001570.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001570.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001570.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001570.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001570.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001570.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001570.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001570.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001570.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001570.Properties.MaxLength = 11
        Me.txtDB001570.Properties.NullText = "0"
        Me.txtDB001570.Properties.NullValuePrompt = "0"
        Me.txtDB001570.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001570.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001570.TabIndex = 95
        Me.txtDB001569.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001569.Location = New System.Drawing.Point(531, 371)
        Me.txtDB001569.Name = "txtDB001569"
        Me.txtDB001569.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001569.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001569.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001569.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001569.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001569.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001569.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001569.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001569.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001569.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001569.Properties.MaxLength = 11
        Me.txtDB001569.Properties.NullText = "0"
        Me.txtDB001569.Properties.NullValuePrompt = "0"
        Me.txtDB001569.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001569.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001569.TabIndex = 93
        Me.txtDB001568.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001568.Location = New System.Drawing.Point(378, 371)
        Me.txtDB001568.Name = "txtDB001568"
        Me.txtDB001568.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001568.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001568.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001568.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001568.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001568.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001568.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001568.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001568.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001568.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001568.Properties.MaxLength = 11
        Me.txtDB001568.Properties.NullText = "0"
        Me.txtDB001568.Properties.NullValuePrompt = "0"
        Me.txtDB001568.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001568.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001568.TabIndex = 91
        Me.txtDB001567.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001567.Location = New System.Drawing.Point(234, 369)
        Me.txtDB001567.Name = "txtDB001567"
        Me.txtDB001567.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001567.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001567.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001567.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001567.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001567.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001567.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001567.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001567.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001567.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001567.Properties.MaxLength = 11
        Me.txtDB001567.Properties.NullText = "0"
        Me.txtDB001567.Properties.NullValuePrompt = "0"
        Me.txtDB001567.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001567.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001567.TabIndex = 89
        Me.txtDB001566.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001566.Location = New System.Drawing.Point(121, 371)
        Me.txtDB001566.Name = "txtDB001566"
        Me.txtDB001566.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001566.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001566.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001566.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001566.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001566.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001566.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001566.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001566.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001566.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001566.Properties.MaxLength = 11
        Me.txtDB001566.Properties.NullText = "0"
        Me.txtDB001566.Properties.NullValuePrompt = "0"
        Me.txtDB001566.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001566.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001566.TabIndex = 87
        Me.txtDB001565.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001565.Location = New System.Drawing.Point(13, 369)
        Me.txtDB001565.Name = "txtDB001565"
        Me.txtDB001565.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001565.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001565.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001565.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001565.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001565.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001565.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001565.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001565.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001565.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001565.Properties.MaxLength = 11
        Me.txtDB001565.Properties.NullText = "0"
        Me.txtDB001565.Properties.NullValuePrompt = "0"
        Me.txtDB001565.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001565.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001565.TabIndex = 85
        Me.Label459.BackColor = System.Drawing.Color.Transparent
        Me.Label459.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label459.Location = New System.Drawing.Point(678, 355)
        Me.Label459.Name = "Label459"
        Me.Label459.Size = New System.Drawing.Size(200, 12)
        Me.Label459.TabIndex = 94
        Me.Label459.Text = "570 - Addizionale reg. all’Irpef sospesa"
        Me.Label459.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label458.BackColor = System.Drawing.Color.Transparent
        Me.Label458.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label458.Location = New System.Drawing.Point(518, 355)
        Me.Label458.Name = "Label458"
        Me.Label458.Size = New System.Drawing.Size(148, 12)
        Me.Label458.TabIndex = 92
        Me.Label458.Text = "569 - Ritenute Irpef sospese"
        Me.Label458.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label453.BackColor = System.Drawing.Color.Transparent
        Me.Label453.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label453.Location = New System.Drawing.Point(340, 355)
        Me.Label453.Name = "Label453"
        Me.Label453.Size = New System.Drawing.Size(172, 12)
        Me.Label453.TabIndex = 90
        Me.Label453.Text = "568 - Addizionale regionale all’Irpef"
        Me.Label453.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label454.BackColor = System.Drawing.Color.Transparent
        Me.Label454.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label454.Location = New System.Drawing.Point(236, 355)
        Me.Label454.Name = "Label454"
        Me.Label454.Size = New System.Drawing.Size(98, 12)
        Me.Label454.TabIndex = 88
        Me.Label454.Text = "567 - Ritenute Irpef"
        Me.Label454.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label455.BackColor = System.Drawing.Color.Transparent
        Me.Label455.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label455.Location = New System.Drawing.Point(118, 355)
        Me.Label455.Name = "Label455"
        Me.Label455.Size = New System.Drawing.Size(112, 12)
        Me.Label455.TabIndex = 86
        Me.Label455.Text = "566 - Quota imponibile"
        Me.Label455.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label456.BackColor = System.Drawing.Color.Transparent
        Me.Label456.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label456.Location = New System.Drawing.Point(12, 355)
        Me.Label456.Name = "Label456"
        Me.Label456.Size = New System.Drawing.Size(100, 12)
        Me.Label456.TabIndex = 84
        Me.Label456.Text = "565 - Quota esente"
        Me.Label456.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.txtDB001563.EditValue = ""
        Me.txtDB001563.Location = New System.Drawing.Point(210, 301)
        Me.txtDB001563.Name = "txtDB001563"
        Me.txtDB001563.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001563.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDB001563.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.SimpleMaskManager))
        Me.txtDB001563.Properties.MaskSettings.Set("mask", "00/00/0000")
        Me.txtDB001563.Properties.MaxLength = 10
        Me.txtDB001563.Size = New System.Drawing.Size(92, 20)
        Me.txtDB001563.TabIndex = 82
        Me.txtDB001562.EditValue = ""
        Me.txtDB001562.Location = New System.Drawing.Point(91, 301)
        Me.txtDB001562.Name = "txtDB001562"
        Me.txtDB001562.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001562.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDB001562.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.SimpleMaskManager))
        Me.txtDB001562.Properties.MaskSettings.Set("mask", "00/00/0000")
        Me.txtDB001562.Properties.MaxLength = 10
        Me.txtDB001562.Size = New System.Drawing.Size(92, 20)
        Me.txtDB001562.TabIndex = 80
        Me.chkDB001564.Location = New System.Drawing.Point(327, 301)
        Me.chkDB001564.Name = "chkDB001564"
        Me.chkDB001564.Properties.Caption = "564 - In forza al 31/12"
        Me.chkDB001564.Size = New System.Drawing.Size(147, 20)
        Me.chkDB001564.TabIndex = 83
        Me.Label932.BackColor = System.Drawing.Color.Transparent
        Me.Label932.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label932.Location = New System.Drawing.Point(197, 283)
        Me.Label932.Name = "Label932"
        Me.Label932.Size = New System.Drawing.Size(138, 15)
        Me.Label932.TabIndex = 81
        Me.Label932.Text = "563 - Data di cessazione"
        Me.Label932.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label933.BackColor = System.Drawing.Color.Transparent
        Me.Label933.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label933.Location = New System.Drawing.Point(88, 283)
        Me.Label933.Name = "Label933"
        Me.Label933.Size = New System.Drawing.Size(103, 15)
        Me.Label933.TabIndex = 79
        Me.Label933.Text = "562 - Data di inizio"
        Me.Label933.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label931.BackColor = System.Drawing.Color.Transparent
        Me.Label931.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label931.Location = New System.Drawing.Point(7, 283)
        Me.Label931.Name = "Label931"
        Me.Label931.Size = New System.Drawing.Size(75, 15)
        Me.Label931.TabIndex = 78
        Me.Label931.Text = "561 - Giorni"
        Me.Label931.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.txtDB001561.EditValue = "0"
        Me.txtDB001561.Location = New System.Drawing.Point(10, 301)
        Me.txtDB001561.Name = "txtDB001561"
        Me.txtDB001561.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001561.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDB001561.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001561.Properties.MaxLength = 6
        Me.txtDB001561.Properties.NullText = "0"
        Me.txtDB001561.Properties.NullValuePrompt = "0"
        Me.txtDB001561.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001561.Size = New System.Drawing.Size(60, 20)
        Me.txtDB001561.TabIndex = 77
        Me.Label930.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label930.Location = New System.Drawing.Point(15, 259)
        Me.Label930.Name = "Label930"
        Me.Label930.Size = New System.Drawing.Size(454, 18)
        Me.Label930.TabIndex = 76
        Me.Label930.Text = "                                           REDDITI LAVORO SPORTIVO                                              "
        Me.Label930.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.txtDB001560.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001560.Location = New System.Drawing.Point(926, 236)
        Me.txtDB001560.Name = "txtDB001560"
        Me.txtDB001560.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001560.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001560.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001560.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001560.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001560.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001560.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001560.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001560.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001560.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001560.Properties.MaxLength = 11
        Me.txtDB001560.Properties.NullText = "0"
        Me.txtDB001560.Properties.NullValuePrompt = "0"
        Me.txtDB001560.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001560.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001560.TabIndex = 75
        Me.txtDB001559.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001559.Location = New System.Drawing.Point(772, 236)
        Me.txtDB001559.Name = "txtDB001559"
        Me.txtDB001559.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001559.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001559.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001559.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001559.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001559.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001559.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001559.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001559.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001559.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001559.Properties.MaxLength = 11
        Me.txtDB001559.Properties.NullText = "0"
        Me.txtDB001559.Properties.NullValuePrompt = "0"
        Me.txtDB001559.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001559.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001559.TabIndex = 73
        Me.Label927.BackColor = System.Drawing.Color.Transparent
        Me.Label927.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label927.Location = New System.Drawing.Point(898, 208)
        Me.Label927.Name = "Label927"
        Me.Label927.Size = New System.Drawing.Size(166, 27)
        Me.Label927.TabIndex = 74
        Me.Label927.Text = "560 - Reddito lordo lavoro sportivo professionistico under 23"
        Me.Label927.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label928.BackColor = System.Drawing.Color.Transparent
        Me.Label928.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label928.Location = New System.Drawing.Point(743, 208)
        Me.Label928.Name = "Label928"
        Me.Label928.Size = New System.Drawing.Size(152, 27)
        Me.Label928.TabIndex = 72
        Me.Label928.Text = "559 - Reddito lordo lavoro sportivo dilettantistico"
        Me.Label928.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label929.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label929.Location = New System.Drawing.Point(750, 187)
        Me.Label929.Name = "Label929"
        Me.Label929.Size = New System.Drawing.Size(307, 17)
        Me.Label929.TabIndex = 71
        Me.Label929.Text = "REDDITI LAVORO SPORTIVO A TEMPO DETERMINATO  "
        Me.Label929.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.txtDB001558.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001558.Location = New System.Drawing.Point(599, 236)
        Me.txtDB001558.Name = "txtDB001558"
        Me.txtDB001558.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001558.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001558.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001558.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001558.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001558.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001558.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001558.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001558.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001558.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001558.Properties.MaxLength = 11
        Me.txtDB001558.Properties.NullText = "0"
        Me.txtDB001558.Properties.NullValuePrompt = "0"
        Me.txtDB001558.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001558.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001558.TabIndex = 70
        Me.txtDB001557.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001557.Location = New System.Drawing.Point(445, 236)
        Me.txtDB001557.Name = "txtDB001557"
        Me.txtDB001557.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001557.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001557.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001557.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001557.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001557.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001557.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001557.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001557.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001557.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001557.Properties.MaxLength = 11
        Me.txtDB001557.Properties.NullText = "0"
        Me.txtDB001557.Properties.NullValuePrompt = "0"
        Me.txtDB001557.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001557.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001557.TabIndex = 68
        Me.Label925.BackColor = System.Drawing.Color.Transparent
        Me.Label925.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label925.Location = New System.Drawing.Point(571, 208)
        Me.Label925.Name = "Label925"
        Me.Label925.Size = New System.Drawing.Size(166, 27)
        Me.Label925.TabIndex = 69
        Me.Label925.Text = "558 - Reddito lordo lavoro sportivo professionistico under 23"
        Me.Label925.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label926.BackColor = System.Drawing.Color.Transparent
        Me.Label926.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label926.Location = New System.Drawing.Point(416, 208)
        Me.Label926.Name = "Label926"
        Me.Label926.Size = New System.Drawing.Size(152, 27)
        Me.Label926.TabIndex = 67
        Me.Label926.Text = "557 - Reddito lordo lavoro sportivo dilettantistico"
        Me.Label926.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.txtDB001544.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001544.Location = New System.Drawing.Point(817, 114)
        Me.txtDB001544.Name = "txtDB001544"
        Me.txtDB001544.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001544.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001544.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001544.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001544.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001544.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001544.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001544.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001544.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001544.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001544.Properties.MaxLength = 11
        Me.txtDB001544.Properties.NullText = "0"
        Me.txtDB001544.Properties.NullValuePrompt = "0"
        Me.txtDB001544.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001544.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001544.TabIndex = 66
        Me.Label924.BackColor = System.Drawing.Color.Transparent
        Me.Label924.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label924.Location = New System.Drawing.Point(789, 87)
        Me.Label924.Name = "Label924"
        Me.Label924.Size = New System.Drawing.Size(152, 27)
        Me.Label924.TabIndex = 65
        Me.Label924.Text = "544 - Reddito conguagliato già compreso nel punto 13"
        Me.Label924.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.txtDB001536.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001536.Location = New System.Drawing.Point(727, 62)
        Me.txtDB001536.Name = "txtDB001536"
        Me.txtDB001536.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001536.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001536.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001536.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001536.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001536.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001536.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001536.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001536.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001536.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001536.Properties.MaxLength = 11
        Me.txtDB001536.Properties.NullText = "0"
        Me.txtDB001536.Properties.NullValuePrompt = "0"
        Me.txtDB001536.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001536.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001536.TabIndex = 64
        Me.Label923.BackColor = System.Drawing.Color.Transparent
        Me.Label923.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label923.Location = New System.Drawing.Point(710, 36)
        Me.Label923.Name = "Label923"
        Me.Label923.Size = New System.Drawing.Size(138, 27)
        Me.Label923.TabIndex = 63
        Me.Label923.Text = "536 - Tot. redd. conguagl. già compr. nel punto 13"
        Me.Label923.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.txtDB001556.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001556.Location = New System.Drawing.Point(288, 236)
        Me.txtDB001556.Name = "txtDB001556"
        Me.txtDB001556.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001556.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001556.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001556.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001556.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001556.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001556.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001556.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001556.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001556.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001556.Properties.MaxLength = 11
        Me.txtDB001556.Properties.NullText = "0"
        Me.txtDB001556.Properties.NullValuePrompt = "0"
        Me.txtDB001556.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001556.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001556.TabIndex = 49
        Me.txtDB001554.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001554.Location = New System.Drawing.Point(91, 236)
        Me.txtDB001554.Name = "txtDB001554"
        Me.txtDB001554.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001554.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001554.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001554.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001554.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001554.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001554.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001554.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001554.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ZeroThenNull)
        Me.txtDB001554.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001554.Properties.MaxLength = 11
        Me.txtDB001554.Properties.NullText = "0"
        Me.txtDB001554.Properties.NullValuePrompt = "0"
        Me.txtDB001554.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001554.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001554.TabIndex = 45
        Me.cmbDB001555.Location = New System.Drawing.Point(213, 236)
        Me.cmbDB001555.Name = "cmbDB001555"
        Me.cmbDB001555.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbDB001555.Size = New System.Drawing.Size(66, 20)
        Me.cmbDB001555.TabIndex = 47
        Me.cmbDB001553.Location = New System.Drawing.Point(23, 236)
        Me.cmbDB001553.Name = "cmbDB001553"
        Me.cmbDB001553.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbDB001553.Size = New System.Drawing.Size(53, 20)
        Me.cmbDB001553.TabIndex = 43
        Me.txtDB001552.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001552.Location = New System.Drawing.Point(1008, 163)
        Me.txtDB001552.Name = "txtDB001552"
        Me.txtDB001552.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001552.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001552.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001552.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
    End Sub
End Class
