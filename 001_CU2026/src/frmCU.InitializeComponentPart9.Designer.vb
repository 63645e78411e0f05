Partial Class frmCU
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCU))
        Me.Label344.Name = "Label344"
        Me.Label344.Size = New System.Drawing.Size(160, 32)
        Me.Label344.TabIndex = 59
        Me.Label344.Text = "122 - Secondo o unico acconto Irpef trattenuto nell’anno"
        Me.Label344.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label343
        '
        Me.Label343.BackColor = System.Drawing.Color.Transparent
        Me.Label343.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label343.Location = New System.Drawing.Point(632, 288)
        Me.Label343.Name = "Label343"
        Me.Label343.Size = New System.Drawing.Size(131, 32)
        Me.Label343.TabIndex = 57
        Me.Label343.Text = "121 - Primo acconto Irpef trattenuto nell’anno"
        Me.Label343.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label341
        '
        Me.Label341.BackColor = System.Drawing.Color.Transparent
        Me.Label341.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label341.Location = New System.Drawing.Point(472, 305)
        Me.Label341.Name = "Label341"
        Me.Label341.Size = New System.Drawing.Size(152, 15)
        Me.Label341.TabIndex = 55
        Me.Label341.Text = "112 - non trattenuto"
        Me.Label341.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label342
        '
        Me.Label342.BackColor = System.Drawing.Color.Transparent
        Me.Label342.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label342.Location = New System.Drawing.Point(317, 305)
        Me.Label342.Name = "Label342"
        Me.Label342.Size = New System.Drawing.Size(152, 15)
        Me.Label342.TabIndex = 53
        Me.Label342.Text = "111 - Trattenuto"
        Me.Label342.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label340
        '
        Me.Label340.BackColor = System.Drawing.Color.Transparent
        Me.Label340.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label340.Location = New System.Drawing.Point(317, 286)
        Me.Label340.Name = "Label340"
        Me.Label340.Size = New System.Drawing.Size(304, 23)
        Me.Label340.TabIndex = 52
        Me.Label340.Text = "                   ACCONTO TASSAZIONE SEPARATA                 "
        Me.Label340.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label681
        '
        Me.Label681.BackColor = System.Drawing.Color.Transparent
        Me.Label681.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label681.Location = New System.Drawing.Point(7, 286)
        Me.Label681.Name = "Label681"
        Me.Label681.Size = New System.Drawing.Size(307, 23)
        Me.Label681.TabIndex = 47
        Me.Label681.Text = "            IMPOSTA SOSTITUTIVA PREMI DI RISULTATO         "
        Me.Label681.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label680
        '
        Me.Label680.BackColor = System.Drawing.Color.Transparent
        Me.Label680.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label680.Location = New System.Drawing.Point(162, 305)
        Me.Label680.Name = "Label680"
        Me.Label680.Size = New System.Drawing.Size(152, 15)
        Me.Label680.TabIndex = 50
        Me.Label680.Text = "102 - non trattenuto"
        Me.Label680.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label679
        '
        Me.Label679.BackColor = System.Drawing.Color.Transparent
        Me.Label679.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label679.Location = New System.Drawing.Point(7, 305)
        Me.Label679.Name = "Label679"
        Me.Label679.Size = New System.Drawing.Size(152, 15)
        Me.Label679.TabIndex = 48
        Me.Label679.Text = "101 - Trattenuto"
        Me.Label679.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label329
        '
        Me.Label329.BackColor = System.Drawing.Color.Transparent
        Me.Label329.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label329.Location = New System.Drawing.Point(4, 226)
        Me.Label329.Name = "Label329"
        Me.Label329.Size = New System.Drawing.Size(816, 23)
        Me.Label329.TabIndex = 38
        Me.Label329.Text = resources.GetString("Label329.Text")
        Me.Label329.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label330
        '
        Me.Label330.BackColor = System.Drawing.Color.Transparent
        Me.Label330.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label330.Location = New System.Drawing.Point(469, 245)
        Me.Label330.Name = "Label330"
        Me.Label330.Size = New System.Drawing.Size(152, 15)
        Me.Label330.TabIndex = 45
        Me.Label330.Text = "94 - non rimborsato"
        Me.Label330.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label331
        '
        Me.Label331.BackColor = System.Drawing.Color.Transparent
        Me.Label331.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label331.Location = New System.Drawing.Point(314, 245)
        Me.Label331.Name = "Label331"
        Me.Label331.Size = New System.Drawing.Size(152, 15)
        Me.Label331.TabIndex = 43
        Me.Label331.Text = "93 - non trattenuto"
        Me.Label331.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label332
        '
        Me.Label332.BackColor = System.Drawing.Color.Transparent
        Me.Label332.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label332.Location = New System.Drawing.Point(159, 245)
        Me.Label332.Name = "Label332"
        Me.Label332.Size = New System.Drawing.Size(152, 15)
        Me.Label332.TabIndex = 41
        Me.Label332.Text = "92 - Rimborsato"
        Me.Label332.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label333
        '
        Me.Label333.BackColor = System.Drawing.Color.Transparent
        Me.Label333.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label333.Location = New System.Drawing.Point(4, 245)
        Me.Label333.Name = "Label333"
        Me.Label333.Size = New System.Drawing.Size(152, 15)
        Me.Label333.TabIndex = 39
        Me.Label333.Text = "91 - Trattenuto"
        Me.Label333.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label323
        '
        Me.Label323.BackColor = System.Drawing.Color.Transparent
        Me.Label323.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label323.Location = New System.Drawing.Point(624, 187)
        Me.Label323.Name = "Label323"
        Me.Label323.Size = New System.Drawing.Size(111, 15)
        Me.Label323.TabIndex = 36
        Me.Label323.Text = "85 - Codice Comune"
        Me.Label323.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label324
        '
        Me.Label324.BackColor = System.Drawing.Color.Transparent
        Me.Label324.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label324.Location = New System.Drawing.Point(4, 168)
        Me.Label324.Name = "Label324"
        Me.Label324.Size = New System.Drawing.Size(819, 23)
        Me.Label324.TabIndex = 27
        Me.Label324.Text = resources.GetString("Label324.Text")
        Me.Label324.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label325
        '
        Me.Label325.BackColor = System.Drawing.Color.Transparent
        Me.Label325.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label325.Location = New System.Drawing.Point(469, 187)
        Me.Label325.Name = "Label325"
        Me.Label325.Size = New System.Drawing.Size(152, 15)
        Me.Label325.TabIndex = 34
        Me.Label325.Text = "84 - non rimborsato"
        Me.Label325.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label326
        '
        Me.Label326.BackColor = System.Drawing.Color.Transparent
        Me.Label326.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label326.Location = New System.Drawing.Point(314, 187)
        Me.Label326.Name = "Label326"
        Me.Label326.Size = New System.Drawing.Size(152, 15)
        Me.Label326.TabIndex = 32
        Me.Label326.Text = "83 - non trattenuto"
        Me.Label326.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label327
        '
        Me.Label327.BackColor = System.Drawing.Color.Transparent
        Me.Label327.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label327.Location = New System.Drawing.Point(159, 187)
        Me.Label327.Name = "Label327"
        Me.Label327.Size = New System.Drawing.Size(152, 15)
        Me.Label327.TabIndex = 30
        Me.Label327.Text = "82 - Rimborsato"
        Me.Label327.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label328
        '
        Me.Label328.BackColor = System.Drawing.Color.Transparent
        Me.Label328.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label328.Location = New System.Drawing.Point(4, 187)
        Me.Label328.Name = "Label328"
        Me.Label328.Size = New System.Drawing.Size(152, 15)
        Me.Label328.TabIndex = 28
        Me.Label328.Text = "81 - Trattenuto"
        Me.Label328.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label322
        '
        Me.Label322.BackColor = System.Drawing.Color.Transparent
        Me.Label322.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label322.Location = New System.Drawing.Point(624, 129)
        Me.Label322.Name = "Label322"
        Me.Label322.Size = New System.Drawing.Size(111, 15)
        Me.Label322.TabIndex = 25
        Me.Label322.Text = "75 - Codice Regione"
        Me.Label322.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label51
        '
        Me.Label51.BackColor = System.Drawing.Color.Transparent
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(4, 110)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(819, 23)
        Me.Label51.TabIndex = 16
        Me.Label51.Text = resources.GetString("Label51.Text")
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label52
        '
        Me.Label52.BackColor = System.Drawing.Color.Transparent
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(469, 129)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(152, 15)
        Me.Label52.TabIndex = 23
        Me.Label52.Text = "74 - non rimborsato"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label53
        '
        Me.Label53.BackColor = System.Drawing.Color.Transparent
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(314, 129)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(152, 15)
        Me.Label53.TabIndex = 21
        Me.Label53.Text = "73 - non trattenuto"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label320
        '
        Me.Label320.BackColor = System.Drawing.Color.Transparent
        Me.Label320.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label320.Location = New System.Drawing.Point(159, 129)
        Me.Label320.Name = "Label320"
        Me.Label320.Size = New System.Drawing.Size(152, 15)
        Me.Label320.TabIndex = 19
        Me.Label320.Text = "72 - Rimborsato"
        Me.Label320.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label321
        '
        Me.Label321.BackColor = System.Drawing.Color.Transparent
        Me.Label321.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label321.Location = New System.Drawing.Point(4, 129)
        Me.Label321.Name = "Label321"
        Me.Label321.Size = New System.Drawing.Size(152, 15)
        Me.Label321.TabIndex = 17
        Me.Label321.Text = "71 - Trattenuto"
        Me.Label321.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.Color.Transparent
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(7, 51)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(819, 23)
        Me.Label50.TabIndex = 7
        Me.Label50.Text = resources.GetString("Label50.Text")
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label59
        '
        Me.Label59.BackColor = System.Drawing.Color.Transparent
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(469, 71)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(152, 15)
        Me.Label59.TabIndex = 14
        Me.Label59.Text = "64 - non rimborsato"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label60
        '
        Me.Label60.BackColor = System.Drawing.Color.Transparent
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(314, 71)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(152, 15)
        Me.Label60.TabIndex = 12
        Me.Label60.Text = "63 - non trattenuto"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label61
        '
        Me.Label61.BackColor = System.Drawing.Color.Transparent
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(159, 71)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(152, 15)
        Me.Label61.TabIndex = 10
        Me.Label61.Text = "62 - Rimborsato"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label62
        '
        Me.Label62.BackColor = System.Drawing.Color.Transparent
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(4, 71)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(152, 15)
        Me.Label62.TabIndex = 8
        Me.Label62.Text = "61 - Trattenuto"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label49
        '
        Me.Label49.BackColor = System.Drawing.Color.Transparent
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(4, 34)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(60, 15)
        Me.Label49.TabIndex = 0
        Me.Label49.Text = "51 - Esito"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiTabPageG3
        '
        Me.UiTabPageG3.Controls.Add(Me.GroupControl14)
        Me.UiTabPageG3.Controls.Add(Me.GroupControl13)
        Me.UiTabPageG3.Name = "UiTabPageG3"
        Me.UiTabPageG3.Size = New System.Drawing.Size(1244, 544)
        Me.UiTabPageG3.Text = "FISCALI pag.3"
        '
        'GroupControl14
        '
        Me.GroupControl14.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl14.Controls.Add(Me.txtDB001166)
        Me.GroupControl14.Controls.Add(Me.txtDB001165)
        Me.GroupControl14.Controls.Add(Me.txtDB001164)
        Me.GroupControl14.Controls.Add(Me.txtDB001163)
        Me.GroupControl14.Controls.Add(Me.txtDB001162)
        Me.GroupControl14.Controls.Add(Me.txtDB001161)
        Me.GroupControl14.Controls.Add(Me.Label45)
        Me.GroupControl14.Controls.Add(Me.Label682)
        Me.GroupControl14.Controls.Add(Me.Label55)
        Me.GroupControl14.Controls.Add(Me.Label56)
        Me.GroupControl14.Controls.Add(Me.Label57)
        Me.GroupControl14.Controls.Add(Me.Label58)
        Me.GroupControl14.Location = New System.Drawing.Point(3, 3)
        Me.GroupControl14.Name = "GroupControl14"
        Me.GroupControl14.Size = New System.Drawing.Size(1231, 70)
        Me.GroupControl14.TabIndex = 0
        Me.GroupControl14.Text = "ASSISTENZA FISCALE SOSPESA"
        '
        'txtDB001166
        '
        Me.txtDB001166.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001166.Location = New System.Drawing.Point(626, 42)
        Me.txtDB001166.Name = "txtDB001166"
        Me.txtDB001166.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001166.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001166.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001166.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001166.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001166.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001166.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001166.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001166.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.AsNullValue)
        Me.txtDB001166.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001166.Properties.MaxLength = 11
        Me.txtDB001166.Properties.NullText = "0"
        Me.txtDB001166.Properties.NullValuePrompt = "0"
        Me.txtDB001166.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001166.Size = New System.Drawing.Size(110, 20)
        Me.txtDB001166.TabIndex = 11
        '
        'txtDB001165
        '
        Me.txtDB001165.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001165.Location = New System.Drawing.Point(507, 42)
        Me.txtDB001165.Name = "txtDB001165"
        Me.txtDB001165.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001165.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001165.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001165.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001165.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001165.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001165.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001165.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001165.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.AsNullValue)
        Me.txtDB001165.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001165.Properties.MaxLength = 11
        Me.txtDB001165.Properties.NullText = "0"
        Me.txtDB001165.Properties.NullValuePrompt = "0"
        Me.txtDB001165.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001165.Size = New System.Drawing.Size(110, 20)
        Me.txtDB001165.TabIndex = 9
        '
        'txtDB001164
        '
        Me.txtDB001164.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001164.Location = New System.Drawing.Point(369, 42)
        Me.txtDB001164.Name = "txtDB001164"
        Me.txtDB001164.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001164.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001164.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001164.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001164.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001164.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001164.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001164.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001164.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.AsNullValue)
        Me.txtDB001164.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001164.Properties.MaxLength = 11
        Me.txtDB001164.Properties.NullText = "0"
        Me.txtDB001164.Properties.NullValuePrompt = "0"
        Me.txtDB001164.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001164.Size = New System.Drawing.Size(132, 20)
        Me.txtDB001164.TabIndex = 7
        '
        'txtDB001163
        '
        Me.txtDB001163.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001163.Location = New System.Drawing.Point(237, 42)
        Me.txtDB001163.Name = "txtDB001163"
        Me.txtDB001163.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001163.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001163.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001163.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001163.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001163.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001163.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001163.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001163.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.AsNullValue)
        Me.txtDB001163.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001163.Properties.MaxLength = 11
        Me.txtDB001163.Properties.NullText = "0"
        Me.txtDB001163.Properties.NullValuePrompt = "0"
        Me.txtDB001163.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001163.Size = New System.Drawing.Size(126, 20)
        Me.txtDB001163.TabIndex = 5
        '
        'txtDB001162
        '
        Me.txtDB001162.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001162.Location = New System.Drawing.Point(121, 42)
        Me.txtDB001162.Name = "txtDB001162"
        Me.txtDB001162.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001162.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001162.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001162.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001162.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001162.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001162.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001162.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001162.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.AsNullValue)
        Me.txtDB001162.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001162.Properties.MaxLength = 11
        Me.txtDB001162.Properties.NullText = "0"
        Me.txtDB001162.Properties.NullValuePrompt = "0"
        Me.txtDB001162.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001162.Size = New System.Drawing.Size(110, 20)
        Me.txtDB001162.TabIndex = 3
        '
        'txtDB001161
        '
        Me.txtDB001161.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001161.Location = New System.Drawing.Point(5, 42)
        Me.txtDB001161.Name = "txtDB001161"
        Me.txtDB001161.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001161.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001161.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001161.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001161.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001161.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001161.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001161.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001161.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.AsNullValue)
        Me.txtDB001161.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001161.Properties.MaxLength = 11
        Me.txtDB001161.Properties.NullText = "0"
        Me.txtDB001161.Properties.NullValuePrompt = "0"
        Me.txtDB001161.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001161.Size = New System.Drawing.Size(110, 20)
        Me.txtDB001161.TabIndex = 1
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.Color.Transparent
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(619, 23)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(113, 16)
        Me.Label45.TabIndex = 10
        Me.Label45.Text = "166-Ced.secca locaz."
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label682
        '
        Me.Label682.BackColor = System.Drawing.Color.Transparent
        Me.Label682.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label682.Location = New System.Drawing.Point(507, 23)
        Me.Label682.Name = "Label682"
        Me.Label682.Size = New System.Drawing.Size(132, 16)
        Me.Label682.TabIndex = 8
        Me.Label682.Text = "165-Imposta sostitutiva"
        Me.Label682.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label55
        '
        Me.Label55.BackColor = System.Drawing.Color.Transparent
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(369, 23)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(132, 16)
        Me.Label55.TabIndex = 6
        Me.Label55.Text = "164-Acc.tassaz.separata"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label56
        '
        Me.Label56.BackColor = System.Drawing.Color.Transparent
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(237, 23)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(126, 16)
        Me.Label56.TabIndex = 4
        Me.Label56.Text = "163-Saldo add.com.Irpef"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label57
        '
        Me.Label57.BackColor = System.Drawing.Color.Transparent
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(121, 23)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(118, 16)
        Me.Label57.TabIndex = 2
        Me.Label57.Text = "162 - Add. reg. all’Irpef"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label58
        '
        Me.Label58.BackColor = System.Drawing.Color.Transparent
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(5, 23)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(115, 16)
        Me.Label58.TabIndex = 0
        Me.Label58.Text = "161 - Saldo Irpef"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'GroupControl13
        '
        Me.GroupControl13.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl13.Controls.Add(Me.Label377)
        Me.GroupControl13.Controls.Add(Me.txtDB001333)
        Me.GroupControl13.Controls.Add(Me.txtDB001332)
        Me.GroupControl13.Controls.Add(Me.txtDB001331)
        Me.GroupControl13.Controls.Add(Me.txtDB001327)
        Me.GroupControl13.Controls.Add(Me.chkDB001328)
        Me.GroupControl13.Controls.Add(Me.txtDB001326)
        Me.GroupControl13.Controls.Add(Me.txtDB001325)
        Me.GroupControl13.Controls.Add(Me.txtDB001324)
        Me.GroupControl13.Controls.Add(Me.txtDB001322)
        Me.GroupControl13.Controls.Add(Me.txtDB001321)
        Me.GroupControl13.Controls.Add(Me.txtDB001312)
        Me.GroupControl13.Controls.Add(Me.txtDB001311)
        Me.GroupControl13.Controls.Add(Me.txtDB001302)
        Me.GroupControl13.Controls.Add(Me.txtDB001301)
        Me.GroupControl13.Controls.Add(Me.chkDB001323)
        Me.GroupControl13.Controls.Add(Me.txtDB001294)
        Me.GroupControl13.Controls.Add(Me.txtDB001293)
        Me.GroupControl13.Controls.Add(Me.txtDB001292)
        Me.GroupControl13.Controls.Add(Me.txtDB001291)
        Me.GroupControl13.Controls.Add(Me.txtDB001285)
        Me.GroupControl13.Controls.Add(Me.txtDB001284)
        Me.GroupControl13.Controls.Add(Me.txtDB001283)
        Me.GroupControl13.Controls.Add(Me.txtDB001282)
        Me.GroupControl13.Controls.Add(Me.txtDB001281)
        Me.GroupControl13.Controls.Add(Me.txtDB001275)
        Me.GroupControl13.Controls.Add(Me.txtDB001274)
        Me.GroupControl13.Controls.Add(Me.txtDB001273)
        Me.GroupControl13.Controls.Add(Me.txtDB001272)
        Me.GroupControl13.Controls.Add(Me.txtDB001271)
        Me.GroupControl13.Controls.Add(Me.txtDB001264)
        Me.GroupControl13.Controls.Add(Me.txtDB001263)
        Me.GroupControl13.Controls.Add(Me.txtDB001262)
        Me.GroupControl13.Controls.Add(Me.txtDB001261)
        Me.GroupControl13.Controls.Add(Me.Label683)
        Me.GroupControl13.Controls.Add(Me.Label684)
        Me.GroupControl13.Controls.Add(Me.Label685)
        Me.GroupControl13.Controls.Add(Me.Label368)
        Me.GroupControl13.Controls.Add(Me.Label369)
        Me.GroupControl13.Controls.Add(Me.Label370)
        Me.GroupControl13.Controls.Add(Me.Label371)
        Me.GroupControl13.Controls.Add(Me.Label372)
        Me.GroupControl13.Controls.Add(Me.Label373)
        Me.GroupControl13.Controls.Add(Me.Label374)
        Me.GroupControl13.Controls.Add(Me.Label375)
        Me.GroupControl13.Controls.Add(Me.Label376)
        Me.GroupControl13.Controls.Add(Me.Label378)
        Me.GroupControl13.Controls.Add(Me.Label379)
        Me.GroupControl13.Controls.Add(Me.Label386)
        Me.GroupControl13.Controls.Add(Me.Label387)
        Me.GroupControl13.Controls.Add(Me.Label388)
        Me.GroupControl13.Controls.Add(Me.Label389)
        Me.GroupControl13.Controls.Add(Me.Label390)
        Me.GroupControl13.Controls.Add(Me.Label391)
        Me.GroupControl13.Controls.Add(Me.Label392)
        Me.GroupControl13.Controls.Add(Me.Label393)
        Me.GroupControl13.Controls.Add(Me.Label394)
        Me.GroupControl13.Controls.Add(Me.Label395)
        Me.GroupControl13.Controls.Add(Me.Label396)
        Me.GroupControl13.Controls.Add(Me.Label397)
        Me.GroupControl13.Controls.Add(Me.Label398)
        Me.GroupControl13.Controls.Add(Me.Label399)
        Me.GroupControl13.Controls.Add(Me.Label400)
        Me.GroupControl13.Controls.Add(Me.Label401)
        Me.GroupControl13.Controls.Add(Me.Label402)
        Me.GroupControl13.Controls.Add(Me.Label403)
        Me.GroupControl13.Controls.Add(Me.Label404)
        Me.GroupControl13.Controls.Add(Me.Label405)
        Me.GroupControl13.Controls.Add(Me.Label406)
        Me.GroupControl13.Controls.Add(Me.Label407)
        Me.GroupControl13.Location = New System.Drawing.Point(3, 75)
        Me.GroupControl13.Name = "GroupControl13"
        Me.GroupControl13.Size = New System.Drawing.Size(1231, 428)
        Me.GroupControl13.TabIndex = 1
        Me.GroupControl13.Text = "ASSISTENZA FISCALE 730/2025 CONIUGE"
        '
        'Label377
        '
        Me.Label377.BackColor = System.Drawing.Color.Transparent
        Me.Label377.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label377.Location = New System.Drawing.Point(467, 272)
        Me.Label377.Name = "Label377"
        Me.Label377.Size = New System.Drawing.Size(152, 15)
        Me.Label377.TabIndex = 48
        Me.Label377.Text = "312 - non trattenuto"
        Me.Label377.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001333
        '
        Me.txtDB001333.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001333.Location = New System.Drawing.Point(632, 402)
        Me.txtDB001333.Name = "txtDB001333"
        Me.txtDB001333.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001333.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001333.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001333.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001333.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001333.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001333.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001333.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001333.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.AsNullValue)
        Me.txtDB001333.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001333.Properties.MaxLength = 11
        Me.txtDB001333.Properties.NullText = "0"
        Me.txtDB001333.Properties.NullValuePrompt = "0"
        Me.txtDB001333.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001333.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001333.TabIndex = 69
        '
        'txtDB001332
        '
        Me.txtDB001332.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001332.Location = New System.Drawing.Point(486, 402)
        Me.txtDB001332.Name = "txtDB001332"
        Me.txtDB001332.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001332.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001332.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001332.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001332.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001332.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001332.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001332.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001332.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.AsNullValue)
        Me.txtDB001332.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001332.Properties.MaxLength = 11
        Me.txtDB001332.Properties.NullText = "0"
        Me.txtDB001332.Properties.NullValuePrompt = "0"
        Me.txtDB001332.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001332.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001332.TabIndex = 67
        '
        'txtDB001331
        '
        Me.txtDB001331.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001331.Location = New System.Drawing.Point(340, 402)
        Me.txtDB001331.Name = "txtDB001331"
        Me.txtDB001331.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001331.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001331.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001331.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001331.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001331.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001331.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001331.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001331.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.AsNullValue)
        Me.txtDB001331.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001331.Properties.MaxLength = 11
        Me.txtDB001331.Properties.NullText = "0"
        Me.txtDB001331.Properties.NullValuePrompt = "0"
        Me.txtDB001331.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001331.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001331.TabIndex = 65
        '
        'txtDB001327
        '
        Me.txtDB001327.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001327.Location = New System.Drawing.Point(5, 402)
        Me.txtDB001327.Name = "txtDB001327"
        Me.txtDB001327.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001327.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001327.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001327.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001327.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001327.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001327.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001327.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001327.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.AsNullValue)
        Me.txtDB001327.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001327.Properties.MaxLength = 11
        Me.txtDB001327.Properties.NullText = "0"
        Me.txtDB001327.Properties.NullValuePrompt = "0"
        Me.txtDB001327.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001327.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001327.TabIndex = 62
        '
        'chkDB001328
        '
        Me.chkDB001328.Location = New System.Drawing.Point(151, 402)
        Me.chkDB001328.Name = "chkDB001328"
        Me.chkDB001328.Properties.Caption = "328 - Richiesta di minor acconto"
        Me.chkDB001328.Size = New System.Drawing.Size(183, 20)
        Me.chkDB001328.TabIndex = 63
        '
        'txtDB001326
        '
        Me.txtDB001326.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001326.Location = New System.Drawing.Point(713, 346)
        Me.txtDB001326.Name = "txtDB001326"
        Me.txtDB001326.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001326.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001326.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001326.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001326.Properties.MaskSettings.Set("mask", "n")
        Me.txtDB001326.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDB001326.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDB001326.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDB001326.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.AsNullValue)
        Me.txtDB001326.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDB001326.Properties.MaxLength = 11
        Me.txtDB001326.Properties.NullText = "0"
        Me.txtDB001326.Properties.NullValuePrompt = "0"
        Me.txtDB001326.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001326.Size = New System.Drawing.Size(140, 20)
        Me.txtDB001326.TabIndex = 60
        '
        'txtDB001325
        '
        Me.txtDB001325.EditValue = ""
        Me.txtDB001325.Location = New System.Drawing.Point(643, 346)
        Me.txtDB001325.Name = "txtDB001325"
        Me.txtDB001325.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001325.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDB001325.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001325.Properties.MaxLength = 99
        Me.txtDB001325.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001325.Size = New System.Drawing.Size(50, 20)
        Me.txtDB001325.TabIndex = 58
        '
        'txtDB001324
        '
        Me.txtDB001324.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDB001324.Location = New System.Drawing.Point(486, 346)
        Me.txtDB001324.Name = "txtDB001324"
        Me.txtDB001324.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001324.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDB001324.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001324.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDB001324.Properties.MaskSettings.Set("mask", "n")
    End Sub

End Class
