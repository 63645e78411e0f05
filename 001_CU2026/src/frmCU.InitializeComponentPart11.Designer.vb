Partial Class frmCU
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTA: la procedura che richiama InitializeComponent è richiesta da Progettazione Windows Form.
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart11()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCU))
        Me.Label371.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label372.BackColor = System.Drawing.Color.Transparent
        Me.Label372.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label372.Location = New System.Drawing.Point(722, 311)
        Me.Label372.Name = "Label372"
        Me.Label372.Size = New System.Drawing.Size(131, 30)
        Me.Label372.TabIndex = 59
        Me.Label372.Text = "326 - Prima rata di acconto cedolare secca"
        Me.Label372.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label373.BackColor = System.Drawing.Color.Transparent
        Me.Label373.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label373.Location = New System.Drawing.Point(636, 313)
        Me.Label373.Name = "Label373"
        Me.Label373.Size = New System.Drawing.Size(70, 30)
        Me.Label373.TabIndex = 57
        Me.Label373.Text = "325 - Codice Comune"
        Me.Label373.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label374.BackColor = System.Drawing.Color.Transparent
        Me.Label374.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label374.Location = New System.Drawing.Point(491, 309)
        Me.Label374.Name = "Label374"
        Me.Label374.Size = New System.Drawing.Size(131, 32)
        Me.Label374.TabIndex = 55
        Me.Label374.Text = "324 - Acconto addizionale comunale all’Irpef"
        Me.Label374.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label375.BackColor = System.Drawing.Color.Transparent
        Me.Label375.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label375.Location = New System.Drawing.Point(142, 311)
        Me.Label375.Name = "Label375"
        Me.Label375.Size = New System.Drawing.Size(160, 32)
        Me.Label375.TabIndex = 52
        Me.Label375.Text = "322 - Secondo o unico acconto Irpef trattenuto nell’anno"
        Me.Label375.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label376.BackColor = System.Drawing.Color.Transparent
        Me.Label376.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label376.Location = New System.Drawing.Point(8, 311)
        Me.Label376.Name = "Label376"
        Me.Label376.Size = New System.Drawing.Size(131, 32)
        Me.Label376.TabIndex = 50
        Me.Label376.Text = "321 - Primo acconto Irpef trattenuto nell’anno"
        Me.Label376.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label378.BackColor = System.Drawing.Color.Transparent
        Me.Label378.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label378.Location = New System.Drawing.Point(315, 272)
        Me.Label378.Name = "Label378"
        Me.Label378.Size = New System.Drawing.Size(152, 15)
        Me.Label378.TabIndex = 46
        Me.Label378.Text = "311 - Trattenuto"
        Me.Label378.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label379.BackColor = System.Drawing.Color.Transparent
        Me.Label379.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label379.Location = New System.Drawing.Point(321, 252)
        Me.Label379.Name = "Label379"
        Me.Label379.Size = New System.Drawing.Size(304, 20)
        Me.Label379.TabIndex = 45
        Me.Label379.Text = "                   ACCONTO TASSAZIONE SEPARATA                 "
        Me.Label379.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label386.BackColor = System.Drawing.Color.Transparent
        Me.Label386.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label386.Location = New System.Drawing.Point(2, 192)
        Me.Label386.Name = "Label386"
        Me.Label386.Size = New System.Drawing.Size(816, 20)
        Me.Label386.TabIndex = 31
        Me.Label386.Text = resources.GetString("Label386.Text")
        Me.Label386.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label387.BackColor = System.Drawing.Color.Transparent
        Me.Label387.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label387.Location = New System.Drawing.Point(470, 211)
        Me.Label387.Name = "Label387"
        Me.Label387.Size = New System.Drawing.Size(152, 15)
        Me.Label387.TabIndex = 38
        Me.Label387.Text = "294 - non rimborsato"
        Me.Label387.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label388.BackColor = System.Drawing.Color.Transparent
        Me.Label388.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label388.Location = New System.Drawing.Point(315, 211)
        Me.Label388.Name = "Label388"
        Me.Label388.Size = New System.Drawing.Size(152, 15)
        Me.Label388.TabIndex = 36
        Me.Label388.Text = "293 - non trattenuto"
        Me.Label388.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label389.BackColor = System.Drawing.Color.Transparent
        Me.Label389.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label389.Location = New System.Drawing.Point(160, 211)
        Me.Label389.Name = "Label389"
        Me.Label389.Size = New System.Drawing.Size(152, 15)
        Me.Label389.TabIndex = 34
        Me.Label389.Text = "292 - Rimborsato"
        Me.Label389.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label390.BackColor = System.Drawing.Color.Transparent
        Me.Label390.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label390.Location = New System.Drawing.Point(5, 211)
        Me.Label390.Name = "Label390"
        Me.Label390.Size = New System.Drawing.Size(152, 15)
        Me.Label390.TabIndex = 32
        Me.Label390.Text = "291 - Trattenuto"
        Me.Label390.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label391.BackColor = System.Drawing.Color.Transparent
        Me.Label391.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label391.Location = New System.Drawing.Point(625, 153)
        Me.Label391.Name = "Label391"
        Me.Label391.Size = New System.Drawing.Size(111, 15)
        Me.Label391.TabIndex = 29
        Me.Label391.Text = "285 - Codice Comune"
        Me.Label391.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label392.BackColor = System.Drawing.Color.Transparent
        Me.Label392.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label392.Location = New System.Drawing.Point(5, 135)
        Me.Label392.Name = "Label392"
        Me.Label392.Size = New System.Drawing.Size(819, 20)
        Me.Label392.TabIndex = 20
        Me.Label392.Text = resources.GetString("Label392.Text")
        Me.Label392.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label393.BackColor = System.Drawing.Color.Transparent
        Me.Label393.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label393.Location = New System.Drawing.Point(470, 153)
        Me.Label393.Name = "Label393"
        Me.Label393.Size = New System.Drawing.Size(152, 15)
        Me.Label393.TabIndex = 27
        Me.Label393.Text = "284 - non rimborsato"
        Me.Label393.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label394.BackColor = System.Drawing.Color.Transparent
        Me.Label394.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label394.Location = New System.Drawing.Point(315, 153)
        Me.Label394.Name = "Label394"
        Me.Label394.Size = New System.Drawing.Size(152, 15)
        Me.Label394.TabIndex = 25
        Me.Label394.Text = "283 - non trattenuto"
        Me.Label394.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label395.BackColor = System.Drawing.Color.Transparent
        Me.Label395.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label395.Location = New System.Drawing.Point(160, 153)
        Me.Label395.Name = "Label395"
        Me.Label395.Size = New System.Drawing.Size(152, 15)
        Me.Label395.TabIndex = 23
        Me.Label395.Text = "282 - Rimborsato"
        Me.Label395.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label396.BackColor = System.Drawing.Color.Transparent
        Me.Label396.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label396.Location = New System.Drawing.Point(5, 153)
        Me.Label396.Name = "Label396"
        Me.Label396.Size = New System.Drawing.Size(152, 15)
        Me.Label396.TabIndex = 21
        Me.Label396.Text = "281 - Trattenuto"
        Me.Label396.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label397.BackColor = System.Drawing.Color.Transparent
        Me.Label397.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label397.Location = New System.Drawing.Point(625, 98)
        Me.Label397.Name = "Label397"
        Me.Label397.Size = New System.Drawing.Size(111, 15)
        Me.Label397.TabIndex = 18
        Me.Label397.Text = "275 - Codice Regione"
        Me.Label397.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label398.BackColor = System.Drawing.Color.Transparent
        Me.Label398.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label398.Location = New System.Drawing.Point(5, 80)
        Me.Label398.Name = "Label398"
        Me.Label398.Size = New System.Drawing.Size(819, 20)
        Me.Label398.TabIndex = 9
        Me.Label398.Text = resources.GetString("Label398.Text")
        Me.Label398.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label399.BackColor = System.Drawing.Color.Transparent
        Me.Label399.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label399.Location = New System.Drawing.Point(470, 98)
        Me.Label399.Name = "Label399"
        Me.Label399.Size = New System.Drawing.Size(152, 15)
        Me.Label399.TabIndex = 16
        Me.Label399.Text = "274 - non rimborsato"
        Me.Label399.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label400.BackColor = System.Drawing.Color.Transparent
        Me.Label400.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label400.Location = New System.Drawing.Point(315, 98)
        Me.Label400.Name = "Label400"
        Me.Label400.Size = New System.Drawing.Size(152, 15)
        Me.Label400.TabIndex = 14
        Me.Label400.Text = "273 - non trattenuto"
        Me.Label400.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label401.BackColor = System.Drawing.Color.Transparent
        Me.Label401.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label401.Location = New System.Drawing.Point(160, 98)
        Me.Label401.Name = "Label401"
        Me.Label401.Size = New System.Drawing.Size(152, 15)
        Me.Label401.TabIndex = 12
        Me.Label401.Text = "272 - Rimborsato"
        Me.Label401.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label402.BackColor = System.Drawing.Color.Transparent
        Me.Label402.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label402.Location = New System.Drawing.Point(5, 98)
        Me.Label402.Name = "Label402"
        Me.Label402.Size = New System.Drawing.Size(152, 15)
        Me.Label402.TabIndex = 10
        Me.Label402.Text = "271 - Trattenuto"
        Me.Label402.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label403.BackColor = System.Drawing.Color.Transparent
        Me.Label403.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label403.Location = New System.Drawing.Point(5, 23)
        Me.Label403.Name = "Label403"
        Me.Label403.Size = New System.Drawing.Size(819, 20)
        Me.Label403.TabIndex = 0
        Me.Label403.Text = resources.GetString("Label403.Text")
        Me.Label403.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label404.BackColor = System.Drawing.Color.Transparent
        Me.Label404.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label404.Location = New System.Drawing.Point(467, 42)
        Me.Label404.Name = "Label404"
        Me.Label404.Size = New System.Drawing.Size(152, 15)
        Me.Label404.TabIndex = 7
        Me.Label404.Text = "264 - non rimborsato"
        Me.Label404.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label405.BackColor = System.Drawing.Color.Transparent
        Me.Label405.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label405.Location = New System.Drawing.Point(312, 42)
        Me.Label405.Name = "Label405"
        Me.Label405.Size = New System.Drawing.Size(152, 15)
        Me.Label405.TabIndex = 5
        Me.Label405.Text = "263 - non trattenuto"
        Me.Label405.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label406.BackColor = System.Drawing.Color.Transparent
        Me.Label406.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label406.Location = New System.Drawing.Point(157, 42)
        Me.Label406.Name = "Label406"
        Me.Label406.Size = New System.Drawing.Size(152, 15)
        Me.Label406.TabIndex = 3
        Me.Label406.Text = "262 - Rimborsato"
        Me.Label406.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label407.BackColor = System.Drawing.Color.Transparent
        Me.Label407.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label407.Location = New System.Drawing.Point(2, 42)
        Me.Label407.Name = "Label407"
        Me.Label407.Size = New System.Drawing.Size(152, 15)
        Me.Label407.TabIndex = 1
        Me.Label407.Text = "261 - Trattenuto"
        Me.Label407.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.UiTabPageG4.Controls.Add(Me.GroupControl16)
        Me.UiTabPageG4.Controls.Add(Me.GroupControl15)
        Me.UiTabPageG4.Name = "UiTabPageG4"
        Me.UiTabPageG4.Size = New System.Drawing.Size(1244, 544)
        Me.UiTabPageG4.Text = "FISCALI pag.4"
        '
        'GroupControl16
        '
        Me.GroupControl16.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl16.Controls.Add(Me.txtDB001368)
        Me.GroupControl16.Controls.Add(Me.Label651)
        Me.GroupControl16.Controls.Add(Me.txtDB001403)
        Me.GroupControl16.Controls.Add(Me.txtDB001400)
        Me.GroupControl16.Controls.Add(Me.txtDB001399)
        Me.GroupControl16.Controls.Add(Me.txtDB001398)
        Me.GroupControl16.Controls.Add(Me.cmbDB001397)
        Me.GroupControl16.Controls.Add(Me.txtDB001395)
        Me.GroupControl16.Controls.Add(Me.txtDB001394)
        Me.GroupControl16.Controls.Add(Me.txtDB001393)
        Me.GroupControl16.Controls.Add(Me.txtDB001392)
        Me.GroupControl16.Controls.Add(Me.txtDB001391)
        Me.GroupControl16.Controls.Add(Me.cmbDB001390)
        Me.GroupControl16.Controls.Add(Me.txtDB001385)
        Me.GroupControl16.Controls.Add(Me.txtDB001384)
        Me.GroupControl16.Controls.Add(Me.txtDB001383)
        Me.GroupControl16.Controls.Add(Me.txtDB001382)
        Me.GroupControl16.Controls.Add(Me.txtDB001381)
        Me.GroupControl16.Controls.Add(Me.txtDB001380)
        Me.GroupControl16.Controls.Add(Me.txtDB001379)
        Me.GroupControl16.Controls.Add(Me.txtDB001378)
        Me.GroupControl16.Controls.Add(Me.cmbDB001377)
        Me.GroupControl16.Controls.Add(Me.txtDB001376)
        Me.GroupControl16.Controls.Add(Me.txtDB001375)
        Me.GroupControl16.Controls.Add(Me.txtDB001374)
        Me.GroupControl16.Controls.Add(Me.txtDB001373)
        Me.GroupControl16.Controls.Add(Me.txtDB001372)
        Me.GroupControl16.Controls.Add(Me.txtDB001371)
        Me.GroupControl16.Controls.Add(Me.txtDB001370)
        Me.GroupControl16.Controls.Add(Me.txtDB001369)
        Me.GroupControl16.Controls.Add(Me.txtDB001367)
        Me.GroupControl16.Controls.Add(Me.txtDB001362)
        Me.GroupControl16.Controls.Add(Me.txtDB001361)
        Me.GroupControl16.Controls.Add(Me.Label821)
        Me.GroupControl16.Controls.Add(Me.Label816)
        Me.GroupControl16.Controls.Add(Me.Label817)
        Me.GroupControl16.Controls.Add(Me.Label818)
        Me.GroupControl16.Controls.Add(Me.Label819)
        Me.GroupControl16.Controls.Add(Me.Label820)
        Me.GroupControl16.Controls.Add(Me.Label815)
        Me.GroupControl16.Controls.Add(Me.Label814)
        Me.GroupControl16.Controls.Add(Me.Label813)
        Me.GroupControl16.Controls.Add(Me.Label812)
        Me.GroupControl16.Controls.Add(Me.Label780)
        Me.GroupControl16.Controls.Add(Me.Label779)
        Me.GroupControl16.Controls.Add(Me.Label778)
        Me.GroupControl16.Controls.Add(Me.Label777)
        Me.GroupControl16.Controls.Add(Me.Label776)
        Me.GroupControl16.Controls.Add(Me.Label775)
        Me.GroupControl16.Controls.Add(Me.Label774)
        Me.GroupControl16.Controls.Add(Me.Label773)
        Me.GroupControl16.Controls.Add(Me.Label337)
        Me.GroupControl16.Controls.Add(Me.Label338)
        Me.GroupControl16.Controls.Add(Me.Label44)
        Me.GroupControl16.Controls.Add(Me.Label118)
        Me.GroupControl16.Controls.Add(Me.Label116)
        Me.GroupControl16.Controls.Add(Me.Label117)
        Me.GroupControl16.Controls.Add(Me.Label111)
        Me.GroupControl16.Controls.Add(Me.Label112)
        Me.GroupControl16.Controls.Add(Me.Label113)
        Me.GroupControl16.Controls.Add(Me.Label114)
        Me.GroupControl16.Controls.Add(Me.Label115)
        Me.GroupControl16.Controls.Add(Me.Label109)
        Me.GroupControl16.Controls.Add(Me.Label110)
        Me.GroupControl16.Controls.Add(Me.Label102)
        Me.GroupControl16.Controls.Add(Me.Label107)
        Me.GroupControl16.Controls.Add(Me.Label108)
        Me.GroupControl16.Location = New System.Drawing.Point(3, 112)
        Me.GroupControl16.Name = "GroupControl16"
        Me.GroupControl16.Size = New System.Drawing.Size(1238, 404)
        Me.GroupControl16.TabIndex = 1
        Me.GroupControl16.Text = "DETRAZIONI E CREDITI"
        '
        'txtDB001368
        '
        Me.txtDB001368.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001368.Location = New System.Drawing.Point(165, 105)
        Me.txtDB001368.Name = "txtDB001368"
        Me.txtDB001368.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001368.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001368.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001368.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001368.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001368.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001368.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001368.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001368.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        Me.txtDB001368.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001368.Properties.MaxLength = 11
        Me.txtDB001368.Properties.NullText = "0"
        Me.txtDB001368.Properties.NullValuePrompt = "0"
        Me.txtDB001368.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001368.Size = New System.Drawing.Size(150, 20)
        Me.txtDB001368.TabIndex = 76
        '
        'Label651
        '
        Me.Label651.BackColor = System.Drawing.Color.Transparent
        Me.Label651.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label651.Location = New System.Drawing.Point(161, 75)
        Me.Label651.Name = "Label651"
        Me.Label651.Size = New System.Drawing.Size(152, 28)
        Me.Label651.TabIndex = 75
        Me.Label651.Text = "368 - Ulteriore Detrazione"
        Me.Label651.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001403
        '
        Me.txtDB001403.Location = New System.Drawing.Point(660, 368)
        Me.txtDB001403.Name = "txtDB001403"
        Me.txtDB001403.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001403.Properties.MaxLength = 16
        Me.txtDB001403.Size = New System.Drawing.Size(160, 20)
        Me.txtDB001403.TabIndex = 74
        '
        'txtDB001400
        '
        Me.txtDB001400.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001400.Location = New System.Drawing.Point(471, 368)
        Me.txtDB001400.Name = "txtDB001400"
        Me.txtDB001400.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001400.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001400.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001400.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001400.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001400.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001400.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001400.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001400.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        Me.txtDB001400.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001400.Properties.MaxLength = 11
        Me.txtDB001400.Properties.NullText = "0"
        Me.txtDB001400.Properties.NullValuePrompt = "0"
        Me.txtDB001400.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001400.Size = New System.Drawing.Size(120, 20)
        Me.txtDB001400.TabIndex = 72
        '
        'txtDB001399
        '
        Me.txtDB001399.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001399.Location = New System.Drawing.Point(314, 368)
        Me.txtDB001399.Name = "txtDB001399"
        Me.txtDB001399.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001399.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001399.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001399.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001399.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001399.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001399.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001399.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001399.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        Me.txtDB001399.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001399.Properties.MaxLength = 11
        Me.txtDB001399.Properties.NullText = "0"
        Me.txtDB001399.Properties.NullValuePrompt = "0"
        Me.txtDB001399.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001399.Size = New System.Drawing.Size(120, 20)
        Me.txtDB001399.TabIndex = 70
        '
        'txtDB001398
        '
        Me.txtDB001398.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001398.Location = New System.Drawing.Point(144, 368)
        Me.txtDB001398.Name = "txtDB001398"
        Me.txtDB001398.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001398.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001398.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001398.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001398.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001398.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001398.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001398.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001398.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        Me.txtDB001398.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001398.Properties.MaxLength = 11
        Me.txtDB001398.Properties.NullText = "0"
        Me.txtDB001398.Properties.NullValuePrompt = "0"
        Me.txtDB001398.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001398.Size = New System.Drawing.Size(120, 20)
        Me.txtDB001398.TabIndex = 68
        '
        'cmbDB001397
        '
        Me.cmbDB001397.Location = New System.Drawing.Point(33, 368)
        Me.cmbDB001397.Name = "cmbDB001397"
        Me.cmbDB001397.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbDB001397.Size = New System.Drawing.Size(46, 20)
        Me.cmbDB001397.TabIndex = 66
        '
        'txtDB001395
        '
        Me.txtDB001395.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001395.Location = New System.Drawing.Point(605, 326)
        Me.txtDB001395.Name = "txtDB001395"
        Me.txtDB001395.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001395.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001395.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001395.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001395.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001395.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001395.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001395.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001395.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        Me.txtDB001395.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001395.Properties.MaxLength = 11
        Me.txtDB001395.Properties.NullText = "0"
        Me.txtDB001395.Properties.NullValuePrompt = "0"
        Me.txtDB001395.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001395.Size = New System.Drawing.Size(120, 20)
        Me.txtDB001395.TabIndex = 64
        '
        'txtDB001394
        '
        Me.txtDB001394.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001394.Location = New System.Drawing.Point(479, 327)
        Me.txtDB001394.Name = "txtDB001394"
        Me.txtDB001394.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001394.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001394.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001394.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001394.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001394.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001394.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001394.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001394.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        Me.txtDB001394.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001394.Properties.MaxLength = 11
        Me.txtDB001394.Properties.NullText = "0"
        Me.txtDB001394.Properties.NullValuePrompt = "0"
        Me.txtDB001394.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001394.Size = New System.Drawing.Size(120, 20)
        Me.txtDB001394.TabIndex = 62
        '
        'txtDB001393
        '
        Me.txtDB001393.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001393.Location = New System.Drawing.Point(353, 327)
        Me.txtDB001393.Name = "txtDB001393"
        Me.txtDB001393.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001393.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001393.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001393.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001393.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001393.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001393.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001393.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001393.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        Me.txtDB001393.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001393.Properties.MaxLength = 11
        Me.txtDB001393.Properties.NullText = "0"
        Me.txtDB001393.Properties.NullValuePrompt = "0"
        Me.txtDB001393.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001393.Size = New System.Drawing.Size(120, 20)
        Me.txtDB001393.TabIndex = 60
        '
        'txtDB001392
        '
        Me.txtDB001392.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001392.Location = New System.Drawing.Point(227, 327)
        Me.txtDB001392.Name = "txtDB001392"
        Me.txtDB001392.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001392.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001392.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001392.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001392.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001392.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001392.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001392.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001392.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        Me.txtDB001392.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001392.Properties.MaxLength = 11
        Me.txtDB001392.Properties.NullText = "0"
        Me.txtDB001392.Properties.NullValuePrompt = "0"
        Me.txtDB001392.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001392.Size = New System.Drawing.Size(120, 20)
        Me.txtDB001392.TabIndex = 58
        '
        'txtDB001391
        '
        Me.txtDB001391.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001391.Location = New System.Drawing.Point(101, 327)
        Me.txtDB001391.Name = "txtDB001391"
        Me.txtDB001391.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001391.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001391.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001391.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001391.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001391.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001391.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001391.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001391.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        Me.txtDB001391.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001391.Properties.MaxLength = 11
        Me.txtDB001391.Properties.NullText = "0"
        Me.txtDB001391.Properties.NullValuePrompt = "0"
        Me.txtDB001391.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001391.Size = New System.Drawing.Size(120, 20)
        Me.txtDB001391.TabIndex = 56
        '
        'cmbDB001390
        '
        Me.cmbDB001390.Location = New System.Drawing.Point(33, 327)
        Me.cmbDB001390.Name = "cmbDB001390"
        Me.cmbDB001390.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbDB001390.Size = New System.Drawing.Size(46, 20)
        Me.cmbDB001390.TabIndex = 54
        '
        'txtDB001385
        '
        Me.txtDB001385.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001385.Location = New System.Drawing.Point(660, 256)
        Me.txtDB001385.Name = "txtDB001385"
        Me.txtDB001385.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001385.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001385.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001385.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001385.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001385.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001385.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001385.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001385.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        Me.txtDB001385.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001385.Properties.MaxLength = 11
        Me.txtDB001385.Properties.NullText = "0"
        Me.txtDB001385.Properties.NullValuePrompt = "0"
        Me.txtDB001385.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001385.Size = New System.Drawing.Size(150, 20)
        Me.txtDB001385.TabIndex = 51
        '
        'txtDB001384
        '
        Me.txtDB001384.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001384.Location = New System.Drawing.Point(504, 256)
        Me.txtDB001384.Name = "txtDB001384"
        Me.txtDB001384.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001384.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001384.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001384.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001384.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001384.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001384.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001384.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001384.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        Me.txtDB001384.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001384.Properties.MaxLength = 11
        Me.txtDB001384.Properties.NullText = "0"
        Me.txtDB001384.Properties.NullValuePrompt = "0"
        Me.txtDB001384.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001384.Size = New System.Drawing.Size(150, 20)
        Me.txtDB001384.TabIndex = 49
        '
        'txtDB001383
        '
        Me.txtDB001383.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001383.Location = New System.Drawing.Point(348, 256)
        Me.txtDB001383.Name = "txtDB001383"
        Me.txtDB001383.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001383.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001383.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001383.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001383.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001383.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001383.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001383.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001383.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        Me.txtDB001383.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001383.Properties.MaxLength = 11
        Me.txtDB001383.Properties.NullText = "0"
        Me.txtDB001383.Properties.NullValuePrompt = "0"
        Me.txtDB001383.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001383.Size = New System.Drawing.Size(150, 20)
        Me.txtDB001383.TabIndex = 47
        '
        'txtDB001382
        '
        Me.txtDB001382.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001382.Location = New System.Drawing.Point(169, 256)
        Me.txtDB001382.Name = "txtDB001382"
        Me.txtDB001382.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001382.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001382.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001382.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001382.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001382.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001382.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001382.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001382.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        Me.txtDB001382.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001382.Properties.MaxLength = 11
        Me.txtDB001382.Properties.NullText = "0"
        Me.txtDB001382.Properties.NullValuePrompt = "0"
        Me.txtDB001382.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001382.Size = New System.Drawing.Size(150, 20)
        Me.txtDB001382.TabIndex = 44
        '
        'txtDB001381
        '
        Me.txtDB001381.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001381.Location = New System.Drawing.Point(12, 256)
        Me.txtDB001381.Name = "txtDB001381"
        Me.txtDB001381.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001381.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001381.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001381.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001381.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001381.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001381.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001381.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001381.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        Me.txtDB001381.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001381.Properties.MaxLength = 11
        Me.txtDB001381.Properties.NullText = "0"
    End Sub

End Class
