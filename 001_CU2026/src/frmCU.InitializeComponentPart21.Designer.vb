Partial Class frmCU
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart21()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCU))
        CType(Me.txtDB001572.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001572.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001572.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001572.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001572.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.NewValue)
        CType(Me.txtDB001572.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001572.Properties.MaxLength = 11
        Me.txtDB001572.Properties.NullText = "0"
        Me.txtDB001572.Properties.NullValuePrompt = "0"
        Me.txtDB001572.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001572.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001572.TabIndex = 3
        '
        'Label384
        '
        Me.Label384.BackColor = System.Drawing.Color.Transparent
        Me.Label384.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label384.Location = New System.Drawing.Point(573, 38)
        Me.Label384.Name = "Label384"
        Me.Label384.Size = New System.Drawing.Size(100, 27)
        Me.Label384.TabIndex = 10
        Me.Label384.Text = "576 - Imposta sostitutiva"
        Me.Label384.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'cmbDB001571
        '
        Me.cmbDB001571.Location = New System.Drawing.Point(14, 68)
        Me.cmbDB001571.Name = "cmbDB001571"
        Me.cmbDB001571.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbDB001571.Size = New System.Drawing.Size(53, 20)
        Me.cmbDB001571.TabIndex = 1
        '
        'Label781
        '
        Me.Label781.BackColor = System.Drawing.Color.Transparent
        Me.Label781.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label781.Location = New System.Drawing.Point(598, 197)
        Me.Label781.Name = "Label781"
        Me.Label781.Size = New System.Drawing.Size(143, 40)
        Me.Label781.TabIndex = 48
        Me.Label781.Text = "602 - di cui sottoforma di riscatto di periodo non coperti da contribuzione"
        Me.Label781.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label763
        '
        Me.Label763.BackColor = System.Drawing.Color.Transparent
        Me.Label763.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label763.Location = New System.Drawing.Point(370, 197)
        Me.Label763.Name = "Label763"
        Me.Label763.Size = New System.Drawing.Size(100, 40)
        Me.Label763.TabIndex = 44
        Me.Label763.Text = "600 -  di cui benefit base"
        Me.Label763.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label431
        '
        Me.Label431.BackColor = System.Drawing.Color.Transparent
        Me.Label431.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label431.Location = New System.Drawing.Point(627, 91)
        Me.Label431.Name = "Label431"
        Me.Label431.Size = New System.Drawing.Size(146, 27)
        Me.Label431.TabIndex = 22
        Me.Label431.Text = "582 - di cui sottof. di risc. di per. non coperti da contr."
        Me.Label431.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label382
        '
        Me.Label382.BackColor = System.Drawing.Color.Transparent
        Me.Label382.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label382.Location = New System.Drawing.Point(322, 91)
        Me.Label382.Name = "Label382"
        Me.Label382.Size = New System.Drawing.Size(137, 27)
        Me.Label382.TabIndex = 18
        Me.Label382.Text = "580 - di cui Benefit base"
        Me.Label382.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label689
        '
        Me.Label689.BackColor = System.Drawing.Color.Transparent
        Me.Label689.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label689.Location = New System.Drawing.Point(692, 334)
        Me.Label689.Name = "Label689"
        Me.Label689.Size = New System.Drawing.Size(130, 27)
        Me.Label689.TabIndex = 71
        Me.Label689.Text = "620 - Benefit di cui all'art. 51 comma 4 del Tuir"
        Me.Label689.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label688
        '
        Me.Label688.BackColor = System.Drawing.Color.Transparent
        Me.Label688.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label688.Location = New System.Drawing.Point(250, 197)
        Me.Label688.Name = "Label688"
        Me.Label688.Size = New System.Drawing.Size(100, 40)
        Me.Label688.TabIndex = 42
        Me.Label688.Text = "599 - Benefit di cui all'art. 51 comma 4 del Tuir"
        Me.Label688.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label146
        '
        Me.Label146.BackColor = System.Drawing.Color.Transparent
        Me.Label146.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label146.Location = New System.Drawing.Point(190, 91)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(130, 27)
        Me.Label146.TabIndex = 16
        Me.Label146.Text = "579 - Benefit di cui all'art. 51 comma 4 del Tuir"
        Me.Label146.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label687
        '
        Me.Label687.BackColor = System.Drawing.Color.Transparent
        Me.Label687.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label687.Location = New System.Drawing.Point(570, 144)
        Me.Label687.Name = "Label687"
        Me.Label687.Size = New System.Drawing.Size(162, 27)
        Me.Label687.TabIndex = 34
        Me.Label687.Text = "595 - di cui sottoforma di contributI di assistenza sanitaria"
        Me.Label687.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label145
        '
        Me.Label145.BackColor = System.Drawing.Color.Transparent
        Me.Label145.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label145.Location = New System.Drawing.Point(453, 23)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(114, 42)
        Me.Label145.TabIndex = 8
        Me.Label145.Text = "575 - di cui sottoforma di contributi di assistenza sanitaria"
        Me.Label145.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label147
        '
        Me.Label147.BackColor = System.Drawing.Color.Transparent
        Me.Label147.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label147.Location = New System.Drawing.Point(342, 144)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(210, 27)
        Me.Label147.TabIndex = 32
        Me.Label147.Text = "594 - di cui sottoforma di contributo alle forme pensionistiche complementari"
        Me.Label147.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label144
        '
        Me.Label144.BackColor = System.Drawing.Color.Transparent
        Me.Label144.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label144.Location = New System.Drawing.Point(302, 23)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(151, 42)
        Me.Label144.TabIndex = 6
        Me.Label144.Text = "574 - di cui sottoforma di contributo alle forme pensionistiche complementari"
        Me.Label144.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label643
        '
        Me.Label643.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label643.Location = New System.Drawing.Point(21, 271)
        Me.Label643.Name = "Label643"
        Me.Label643.Size = New System.Drawing.Size(797, 13)
        Me.Label643.TabIndex = 52
        Me.Label643.Text = resources.GetString("Label643.Text")
        Me.Label643.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label642
        '
        Me.Label642.BackColor = System.Drawing.Color.Transparent
        Me.Label642.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label642.Location = New System.Drawing.Point(11, 284)
        Me.Label642.Name = "Label642"
        Me.Label642.Size = New System.Drawing.Size(236, 27)
        Me.Label642.TabIndex = 53
        Me.Label642.Text = "611 - Somma già assoggettata ad imposta sostitutiva da assoggettare a tassazione " & _
    "ord."
        Me.Label642.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label641
        '
        Me.Label641.BackColor = System.Drawing.Color.Transparent
        Me.Label641.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label641.Location = New System.Drawing.Point(261, 284)
        Me.Label641.Name = "Label641"
        Me.Label641.Size = New System.Drawing.Size(222, 27)
        Me.Label641.TabIndex = 55
        Me.Label641.Text = "612 - Somme già assoggettate a tassazione ordinaria da assogg. ad imposta sost."
        Me.Label641.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label652
        '
        Me.Label652.BackColor = System.Drawing.Color.Transparent
        Me.Label652.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label652.Location = New System.Drawing.Point(514, 337)
        Me.Label652.Name = "Label652"
        Me.Label652.Size = New System.Drawing.Size(173, 27)
        Me.Label652.TabIndex = 69
        Me.Label652.Text = "619 - Premi di risultato assoggettati a tassazione ordinaria"
        Me.Label652.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label640
        '
        Me.Label640.BackColor = System.Drawing.Color.Transparent
        Me.Label640.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label640.Location = New System.Drawing.Point(742, 298)
        Me.Label640.Name = "Label640"
        Me.Label640.Size = New System.Drawing.Size(85, 13)
        Me.Label640.TabIndex = 59
        Me.Label640.Text = "614 - codice"
        Me.Label640.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label639
        '
        Me.Label639.AutoSize = True
        Me.Label639.Location = New System.Drawing.Point(513, 296)
        Me.Label639.Name = "Label639"
        Me.Label639.Size = New System.Drawing.Size(100, 13)
        Me.Label639.TabIndex = 57
        Me.Label639.Text = "613 - Codice fiscale"
        '
        'Label645
        '
        Me.Label645.BackColor = System.Drawing.Color.Transparent
        Me.Label645.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label645.Location = New System.Drawing.Point(28, 337)
        Me.Label645.Name = "Label645"
        Me.Label645.Size = New System.Drawing.Size(169, 27)
        Me.Label645.TabIndex = 61
        Me.Label645.Text = "615 - Premi di risultato assoggettati ad imposta sostitutiva"
        Me.Label645.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label660
        '
        Me.Label660.BackColor = System.Drawing.Color.Transparent
        Me.Label660.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label660.Location = New System.Drawing.Point(28, 197)
        Me.Label660.Name = "Label660"
        Me.Label660.Size = New System.Drawing.Size(100, 40)
        Me.Label660.TabIndex = 38
        Me.Label660.Text = "597 - Imposta sostitutiva sospesa"
        Me.Label660.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label385
        '
        Me.Label385.BackColor = System.Drawing.Color.Transparent
        Me.Label385.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label385.Location = New System.Drawing.Point(672, 36)
        Me.Label385.Name = "Label385"
        Me.Label385.Size = New System.Drawing.Size(133, 27)
        Me.Label385.TabIndex = 12
        Me.Label385.Text = "577 - Imposta sostitutiva sospesa"
        Me.Label385.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label653
        '
        Me.Label653.BackColor = System.Drawing.Color.Transparent
        Me.Label653.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label653.Location = New System.Drawing.Point(408, 334)
        Me.Label653.Name = "Label653"
        Me.Label653.Size = New System.Drawing.Size(100, 27)
        Me.Label653.TabIndex = 67
        Me.Label653.Text = "618 - Imposta sostitutiva sospesa"
        Me.Label653.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label659
        '
        Me.Label659.BackColor = System.Drawing.Color.Transparent
        Me.Label659.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label659.Location = New System.Drawing.Point(731, 144)
        Me.Label659.Name = "Label659"
        Me.Label659.Size = New System.Drawing.Size(133, 27)
        Me.Label659.TabIndex = 36
        Me.Label659.Text = "596 - Imposta sostitutiva"
        Me.Label659.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label654
        '
        Me.Label654.BackColor = System.Drawing.Color.Transparent
        Me.Label654.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label654.Location = New System.Drawing.Point(302, 334)
        Me.Label654.Name = "Label654"
        Me.Label654.Size = New System.Drawing.Size(100, 27)
        Me.Label654.TabIndex = 65
        Me.Label654.Text = "617 - Imposta sostitutiva"
        Me.Label654.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label658
        '
        Me.Label658.BackColor = System.Drawing.Color.Transparent
        Me.Label658.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label658.Location = New System.Drawing.Point(250, 144)
        Me.Label658.Name = "Label658"
        Me.Label658.Size = New System.Drawing.Size(100, 27)
        Me.Label658.TabIndex = 30
        Me.Label658.Text = "593 - Benefit"
        Me.Label658.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label383
        '
        Me.Label383.BackColor = System.Drawing.Color.Transparent
        Me.Label383.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label383.Location = New System.Drawing.Point(196, 38)
        Me.Label383.Name = "Label383"
        Me.Label383.Size = New System.Drawing.Size(100, 27)
        Me.Label383.TabIndex = 4
        Me.Label383.Text = "573 - Benefit"
        Me.Label383.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label657
        '
        Me.Label657.BackColor = System.Drawing.Color.Transparent
        Me.Label657.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label657.Location = New System.Drawing.Point(131, 197)
        Me.Label657.Name = "Label657"
        Me.Label657.Size = New System.Drawing.Size(112, 40)
        Me.Label657.TabIndex = 40
        Me.Label657.Text = "598 - Premi di risultato assoggettati a tassazione ordinaria"
        Me.Label657.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label638
        '
        Me.Label638.BackColor = System.Drawing.Color.Transparent
        Me.Label638.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label638.Location = New System.Drawing.Point(11, 91)
        Me.Label638.Name = "Label638"
        Me.Label638.Size = New System.Drawing.Size(173, 27)
        Me.Label638.TabIndex = 14
        Me.Label638.Text = "578 - Premi di risultato assoggettati a tassazione ordinaria"
        Me.Label638.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label655
        '
        Me.Label655.BackColor = System.Drawing.Color.Transparent
        Me.Label655.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label655.Location = New System.Drawing.Point(196, 335)
        Me.Label655.Name = "Label655"
        Me.Label655.Size = New System.Drawing.Size(100, 27)
        Me.Label655.TabIndex = 63
        Me.Label655.Text = "616 - Benefit"
        Me.Label655.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label656
        '
        Me.Label656.BackColor = System.Drawing.Color.Transparent
        Me.Label656.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label656.Location = New System.Drawing.Point(91, 144)
        Me.Label656.Name = "Label656"
        Me.Label656.Size = New System.Drawing.Size(163, 27)
        Me.Label656.TabIndex = 28
        Me.Label656.Text = "592 - Premi di risultato assoggettati a imposta sostitutiva"
        Me.Label656.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label336
        '
        Me.Label336.BackColor = System.Drawing.Color.Transparent
        Me.Label336.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label336.Location = New System.Drawing.Point(87, 23)
        Me.Label336.Name = "Label336"
        Me.Label336.Size = New System.Drawing.Size(107, 42)
        Me.Label336.TabIndex = 2
        Me.Label336.Text = "572 - Premi di risultato assoggettati a imposta sostitutiva"
        Me.Label336.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label644
        '
        Me.Label644.BackColor = System.Drawing.Color.Transparent
        Me.Label644.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label644.Location = New System.Drawing.Point(11, 158)
        Me.Label644.Name = "Label644"
        Me.Label644.Size = New System.Drawing.Size(74, 13)
        Me.Label644.TabIndex = 26
        Me.Label644.Text = "591 - codice"
        Me.Label644.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label335
        '
        Me.Label335.BackColor = System.Drawing.Color.Transparent
        Me.Label335.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label335.Location = New System.Drawing.Point(7, 52)
        Me.Label335.Name = "Label335"
        Me.Label335.Size = New System.Drawing.Size(74, 13)
        Me.Label335.TabIndex = 0
        Me.Label335.Text = "571 - codice"
        Me.Label335.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiTabPageG9
        '
        Me.UiTabPageG9.Controls.Add(Me.GroupControl74)
        Me.UiTabPageG9.Controls.Add(Me.GroupControl24)
        Me.UiTabPageG9.Controls.Add(Me.GroupControl71)
        Me.UiTabPageG9.Controls.Add(Me.GroupControl67)
        Me.UiTabPageG9.Controls.Add(Me.GroupControl66)
        Me.UiTabPageG9.Controls.Add(Me.GroupControl65)
        Me.UiTabPageG9.Name = "UiTabPageG9"
        Me.UiTabPageG9.Size = New System.Drawing.Size(1244, 544)
        Me.UiTabPageG9.Text = "FISCALI pag.9"
        '
        'GroupControl74
        '
        Me.GroupControl74.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl74.Controls.Add(Me.txtDB001676)
        Me.GroupControl74.Controls.Add(Me.Label935)
        Me.GroupControl74.Controls.Add(Me.txtDB001675)
        Me.GroupControl74.Controls.Add(Me.txtDB001674)
        Me.GroupControl74.Controls.Add(Me.Label936)
        Me.GroupControl74.Controls.Add(Me.Label937)
        Me.GroupControl74.Location = New System.Drawing.Point(510, 289)
        Me.GroupControl74.Name = "GroupControl74"
        Me.GroupControl74.Size = New System.Drawing.Size(731, 79)
        Me.GroupControl74.TabIndex = 5
        Me.GroupControl74.Text = "COMPENSI STRAORDINARI PERSONALE SANITARIO"
        '
        'txtDB001676
        '
        Me.txtDB001676.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001676.Location = New System.Drawing.Point(305, 54)
        Me.txtDB001676.Name = "txtDB001676"
        Me.txtDB001676.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001676.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001676.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001676.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001676.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001676.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001676.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001676.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001676.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.NewValue)
        CType(Me.txtDB001676.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001676.Properties.MaxLength = 11
        Me.txtDB001676.Properties.NullText = "0"
        Me.txtDB001676.Properties.NullValuePrompt = "0"
        Me.txtDB001676.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001676.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001676.TabIndex = 5
        '
        'Label935
        '
        Me.Label935.BackColor = System.Drawing.Color.Transparent
        Me.Label935.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label935.Location = New System.Drawing.Point(273, 35)
        Me.Label935.Name = "Label935"
        Me.Label935.Size = New System.Drawing.Size(178, 15)
        Me.Label935.TabIndex = 4
        Me.Label935.Text = "676 - Imposta sostitutiva sospesa"
        Me.Label935.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001675
        '
        Me.txtDB001675.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001675.Location = New System.Drawing.Point(144, 53)
        Me.txtDB001675.Name = "txtDB001675"
        Me.txtDB001675.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001675.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001675.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001675.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001675.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001675.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001675.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001675.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001675.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.NewValue)
        CType(Me.txtDB001675.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001675.Properties.MaxLength = 11
        Me.txtDB001675.Properties.NullText = "0"
        Me.txtDB001675.Properties.NullValuePrompt = "0"
        Me.txtDB001675.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001675.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001675.TabIndex = 3
        '
        'txtDB001674
        '
        Me.txtDB001674.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001674.Location = New System.Drawing.Point(28, 53)
        Me.txtDB001674.Name = "txtDB001674"
        Me.txtDB001674.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001674.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001674.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001674.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001674.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001674.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001674.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001674.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001674.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.NewValue)
        CType(Me.txtDB001674.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001674.Properties.MaxLength = 11
        Me.txtDB001674.Properties.NullText = "0"
        Me.txtDB001674.Properties.NullValuePrompt = "0"
        Me.txtDB001674.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001674.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001674.TabIndex = 1
        '
        'Label936
        '
        Me.Label936.BackColor = System.Drawing.Color.Transparent
        Me.Label936.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label936.Location = New System.Drawing.Point(126, 35)
        Me.Label936.Name = "Label936"
        Me.Label936.Size = New System.Drawing.Size(141, 15)
        Me.Label936.TabIndex = 2
        Me.Label936.Text = "675 - Imposta sostitutiva"
        Me.Label936.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label937
        '
        Me.Label937.BackColor = System.Drawing.Color.Transparent
        Me.Label937.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label937.Location = New System.Drawing.Point(28, 35)
        Me.Label937.Name = "Label937"
        Me.Label937.Size = New System.Drawing.Size(100, 15)
        Me.Label937.TabIndex = 0
        Me.Label937.Text = "674 - Compenso"
        Me.Label937.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'GroupControl24
        '
        Me.GroupControl24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl24.Controls.Add(Me.txtDB001632)
        Me.GroupControl24.Controls.Add(Me.txtDB001631)
        Me.GroupControl24.Controls.Add(Me.Label784)
        Me.GroupControl24.Controls.Add(Me.Label783)
        Me.GroupControl24.Location = New System.Drawing.Point(10, 3)
        Me.GroupControl24.Name = "GroupControl24"
        Me.GroupControl24.Size = New System.Drawing.Size(1231, 63)
        Me.GroupControl24.TabIndex = 4
        Me.GroupControl24.Text = "BENEFIT RELATIVI AD ANNI PRECEDENTI"
        '
        'txtDB001632
        '
        Me.txtDB001632.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001632.Location = New System.Drawing.Point(522, 26)
        Me.txtDB001632.Name = "txtDB001632"
        Me.txtDB001632.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001632.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001632.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001632.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001632.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001632.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001632.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001632.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001632.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.NewValue)
        CType(Me.txtDB001632.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001632.Properties.MaxLength = 11
        Me.txtDB001632.Properties.NullText = "0"
        Me.txtDB001632.Properties.NullValuePrompt = "0"
        Me.txtDB001632.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001632.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001632.TabIndex = 3
        '
        'txtDB001631
        '
        Me.txtDB001631.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001631.Location = New System.Drawing.Point(218, 26)
        Me.txtDB001631.Name = "txtDB001631"
        Me.txtDB001631.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001631.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001631.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001631.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001631.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001631.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001631.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001631.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001631.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.NewValue)
        CType(Me.txtDB001631.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001631.Properties.MaxLength = 11
        Me.txtDB001631.Properties.NullText = "0"
        Me.txtDB001631.Properties.NullValuePrompt = "0"
        Me.txtDB001631.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001631.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001631.TabIndex = 1
        '
        'Label784
        '
        Me.Label784.BackColor = System.Drawing.Color.Transparent
        Me.Label784.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label784.Location = New System.Drawing.Point(322, 28)
        Me.Label784.Name = "Label784"
        Me.Label784.Size = New System.Drawing.Size(194, 15)
        Me.Label784.TabIndex = 2
        Me.Label784.Text = "632 - Contributo di assistenza sanitaria"
        Me.Label784.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label783
        '
        Me.Label783.BackColor = System.Drawing.Color.Transparent
        Me.Label783.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label783.Location = New System.Drawing.Point(8, 28)
        Me.Label783.Name = "Label783"
        Me.Label783.Size = New System.Drawing.Size(207, 15)
        Me.Label783.TabIndex = 0
        Me.Label783.Text = "631 - Contributo alle forme pensionistiche "
        Me.Label783.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'GroupControl71
        '
        Me.GroupControl71.Controls.Add(Me.txtDB001673)
        Me.GroupControl71.Controls.Add(Me.Label844)
        Me.GroupControl71.Controls.Add(Me.txtDB001672)
        Me.GroupControl71.Controls.Add(Me.txtDB001671)
        Me.GroupControl71.Controls.Add(Me.Label886)
        Me.GroupControl71.Controls.Add(Me.Label887)
        Me.GroupControl71.Location = New System.Drawing.Point(10, 289)
        Me.GroupControl71.Name = "GroupControl71"
        Me.GroupControl71.Size = New System.Drawing.Size(494, 79)
        Me.GroupControl71.TabIndex = 3
        Me.GroupControl71.Text = "PRESTAZIONI AGGIUNTIVE DEL PERSONALE SANITARIO"
        '
        'txtDB001673
        '
        Me.txtDB001673.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001673.Location = New System.Drawing.Point(305, 54)
        Me.txtDB001673.Name = "txtDB001673"
        Me.txtDB001673.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001673.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001673.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001673.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001673.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001673.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001673.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001673.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001673.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.NewValue)
        CType(Me.txtDB001673.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001673.Properties.MaxLength = 11
        Me.txtDB001673.Properties.NullText = "0"
        Me.txtDB001673.Properties.NullValuePrompt = "0"
        Me.txtDB001673.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001673.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001673.TabIndex = 5
        '
        'Label844
        '
        Me.Label844.BackColor = System.Drawing.Color.Transparent
        Me.Label844.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label844.Location = New System.Drawing.Point(273, 35)
        Me.Label844.Name = "Label844"
        Me.Label844.Size = New System.Drawing.Size(178, 15)
        Me.Label844.TabIndex = 4
        Me.Label844.Text = "673 - Imposta sostitutiva sospesa"
        Me.Label844.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001672
        '
        Me.txtDB001672.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001672.Location = New System.Drawing.Point(144, 53)
        Me.txtDB001672.Name = "txtDB001672"
        Me.txtDB001672.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001672.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001672.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001672.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001672.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001672.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001672.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001672.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001672.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.NewValue)
        CType(Me.txtDB001672.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001672.Properties.MaxLength = 11
        Me.txtDB001672.Properties.NullText = "0"
        Me.txtDB001672.Properties.NullValuePrompt = "0"
        Me.txtDB001672.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001672.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001672.TabIndex = 3
        '
        'txtDB001671
        '
        Me.txtDB001671.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001671.Location = New System.Drawing.Point(28, 53)
        Me.txtDB001671.Name = "txtDB001671"
        Me.txtDB001671.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001671.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001671.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001671.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001671.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001671.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001671.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001671.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001671.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.NewValue)
        CType(Me.txtDB001671.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001671.Properties.MaxLength = 11
        Me.txtDB001671.Properties.NullText = "0"
        Me.txtDB001671.Properties.NullValuePrompt = "0"
        Me.txtDB001671.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001671.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001671.TabIndex = 1
        '
        'Label886
        '
        Me.Label886.BackColor = System.Drawing.Color.Transparent
        Me.Label886.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label886.Location = New System.Drawing.Point(126, 35)
        Me.Label886.Name = "Label886"
        Me.Label886.Size = New System.Drawing.Size(141, 15)
        Me.Label886.TabIndex = 2
        Me.Label886.Text = "672 - Imposta sostitutiva"
        Me.Label886.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label887
        '
        Me.Label887.BackColor = System.Drawing.Color.Transparent
        Me.Label887.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label887.Location = New System.Drawing.Point(28, 35)
        Me.Label887.Name = "Label887"
        Me.Label887.Size = New System.Drawing.Size(100, 15)
        Me.Label887.TabIndex = 0
        Me.Label887.Text = "671 - Compenso"
        Me.Label887.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'GroupControl67
        '
        Me.GroupControl67.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl67.Controls.Add(Me.txtDB001663)
        Me.GroupControl67.Controls.Add(Me.Label856)
        Me.GroupControl67.Controls.Add(Me.txtDB001662)
        Me.GroupControl67.Controls.Add(Me.Label855)
        Me.GroupControl67.Controls.Add(Me.txtDB001658)
        Me.GroupControl67.Controls.Add(Me.Label854)
        Me.GroupControl67.Controls.Add(Me.txtDB001661)
        Me.GroupControl67.Controls.Add(Me.txtDB001660)
        Me.GroupControl67.Controls.Add(Me.txtDB001659)
        Me.GroupControl67.Controls.Add(Me.Label849)
        Me.GroupControl67.Controls.Add(Me.Label850)
        Me.GroupControl67.Controls.Add(Me.Label851)
        Me.GroupControl67.Controls.Add(Me.txtDB001657)
        Me.GroupControl67.Controls.Add(Me.txtDB001656)
        Me.GroupControl67.Controls.Add(Me.Label852)
        Me.GroupControl67.Controls.Add(Me.Label853)
        Me.GroupControl67.Location = New System.Drawing.Point(10, 157)
        Me.GroupControl67.Name = "GroupControl67"
        Me.GroupControl67.Size = New System.Drawing.Size(1231, 126)
        Me.GroupControl67.TabIndex = 1
        Me.GroupControl67.Text = "SEZIONE MANCE EROGATE DA ALTRI SOGGETTI"
        '
        'txtDB001663
        '
        Me.txtDB001663.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001663.Location = New System.Drawing.Point(585, 96)
        Me.txtDB001663.Name = "txtDB001663"
        Me.txtDB001663.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001663.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001663.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001663.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001663.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001663.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001663.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001663.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001663.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.NewValue)
        CType(Me.txtDB001663.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001663.Properties.MaxLength = 11
        Me.txtDB001663.Properties.NullText = "0"
        Me.txtDB001663.Properties.NullValuePrompt = "0"
        Me.txtDB001663.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001663.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001663.TabIndex = 15
        '
        'Label856
        '
        Me.Label856.BackColor = System.Drawing.Color.Transparent
        Me.Label856.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label856.Location = New System.Drawing.Point(565, 78)
        Me.Label856.Name = "Label856"
        Me.Label856.Size = New System.Drawing.Size(136, 15)
        Me.Label856.TabIndex = 14
        Me.Label856.Text = "663 - Mance assoggettate ad imposta ordinaria"
        Me.Label856.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001662
        '
        Me.txtDB001662.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001662.Location = New System.Drawing.Point(413, 96)
        Me.txtDB001662.Name = "txtDB001662"
        Me.txtDB001662.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001662.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001662.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001662.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001662.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001662.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001662.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001662.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001662.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.NewValue)
        CType(Me.txtDB001662.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001662.Properties.MaxLength = 11
        Me.txtDB001662.Properties.NullText = "0"
        Me.txtDB001662.Properties.NullValuePrompt = "0"
        Me.txtDB001662.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001662.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001662.TabIndex = 13
        '
        'Label855
        '
        Me.Label855.BackColor = System.Drawing.Color.Transparent
        Me.Label855.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label855.Location = New System.Drawing.Point(392, 78)
        Me.Label855.Name = "Label855"
        Me.Label855.Size = New System.Drawing.Size(167, 15)
        Me.Label855.TabIndex = 12
        Me.Label855.Text = "662 - imposta sostitutiva sospesa"
        Me.Label855.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001658
        '
        Me.txtDB001658.Location = New System.Drawing.Point(500, 55)
        Me.txtDB001658.Name = "txtDB001658"
        Me.txtDB001658.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001658.Properties.MaxLength = 16
        Me.txtDB001658.Size = New System.Drawing.Size(160, 20)
        Me.txtDB001658.TabIndex = 5
        '
        'Label854
        '
        Me.Label854.AutoSize = True
        Me.Label854.Location = New System.Drawing.Point(500, 39)
        Me.Label854.Name = "Label854"
        Me.Label854.Size = New System.Drawing.Size(100, 13)
        Me.Label854.TabIndex = 4
        Me.Label854.Text = "658 - Codice fiscale"
        '
        'txtDB001661
        '
        Me.txtDB001661.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001661.Location = New System.Drawing.Point(258, 96)
        Me.txtDB001661.Name = "txtDB001661"
        Me.txtDB001661.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001661.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001661.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CType(Me.txtDB001661.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        CType(Me.txtDB001661.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("mask", "n")
        CType(Me.txtDB001661.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("hideInsignificantZeros", False)
        CType(Me.txtDB001661.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("MaskManagerSignature", "allowNull=False")
        CType(Me.txtDB001661.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("autoHideDecimalSeparator", False)
        CType(Me.txtDB001661.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.NewValue)
        CType(Me.txtDB001661.Properties.MaskSettings, DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)).Set("valueType", GetType(Decimal))
        Me.txtDB001661.Properties.MaxLength = 11
        Me.txtDB001661.Properties.NullText = "0"
        Me.txtDB001661.Properties.NullValuePrompt = "0"
        Me.txtDB001661.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001661.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001661.TabIndex = 11
        '
    End Sub

End Class
