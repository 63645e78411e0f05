Partial Class frmCU
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart26()
        Me.Label788.Location = New System.Drawing.Point(574, 23)
        Me.Label788.Name = "Label788"
        Me.Label788.Size = New System.Drawing.Size(100, 28)
        Me.Label788.TabIndex = 6
        Me.Label788.Text = "764 - Pensione orfani"
        Me.Label788.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label787
        '
        Me.Label787.BackColor = System.Drawing.Color.Transparent
        Me.Label787.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label787.Location = New System.Drawing.Point(456, 23)
        Me.Label787.Name = "Label787"
        Me.Label787.Size = New System.Drawing.Size(100, 28)
        Me.Label787.TabIndex = 4
        Me.Label787.Text = "763 - Redditi di Pensione"
        Me.Label787.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label785
        '
        Me.Label785.BackColor = System.Drawing.Color.Transparent
        Me.Label785.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label785.Location = New System.Drawing.Point(233, 23)
        Me.Label785.Name = "Label785"
        Me.Label785.Size = New System.Drawing.Size(217, 28)
        Me.Label785.TabIndex = 2
        Me.Label785.Text = "762 - Redditi di lavoro dipendente e assimilati con contratto a tempo determinato"
        Me.Label785.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label786
        '
        Me.Label786.BackColor = System.Drawing.Color.Transparent
        Me.Label786.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label786.Location = New System.Drawing.Point(5, 23)
        Me.Label786.Name = "Label786"
        Me.Label786.Size = New System.Drawing.Size(222, 28)
        Me.Label786.TabIndex = 0
        Me.Label786.Text = "761 - Redditi di lavoro dipendente e assimilati con contratto a tempo indeterminat" &
    "o"
        Me.Label786.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiTabPageG12
        '
        Me.UiTabPageG12.Controls.Add(Me.GroupControl73)
        Me.UiTabPageG12.Name = "UiTabPageG12"
        Me.UiTabPageG12.Size = New System.Drawing.Size(1244, 544)
        Me.UiTabPageG12.Text = "FISCALI pag.12"
        '
        'GroupControl73
        '
        Me.GroupControl73.Controls.Add(Me.txtDB001805)
        Me.GroupControl73.Controls.Add(Me.Label910)
        Me.GroupControl73.Controls.Add(Me.Label909)
        Me.GroupControl73.Controls.Add(Me.txtDB001804)
        Me.GroupControl73.Controls.Add(Me.Label908)
        Me.GroupControl73.Controls.Add(Me.txtDB001803)
        Me.GroupControl73.Controls.Add(Me.txtDB001802)
        Me.GroupControl73.Controls.Add(Me.Label907)
        Me.GroupControl73.Controls.Add(Me.txtDB001801)
        Me.GroupControl73.Controls.Add(Me.Label906)
        Me.GroupControl73.Controls.Add(Me.txtDB001800)
        Me.GroupControl73.Controls.Add(Me.Label905)
        Me.GroupControl73.Controls.Add(Me.Label904)
        Me.GroupControl73.Controls.Add(Me.txtDB001799)
        Me.GroupControl73.Controls.Add(Me.Label903)
        Me.GroupControl73.Controls.Add(Me.txtDB001798)
        Me.GroupControl73.Controls.Add(Me.txtDB001797)
        Me.GroupControl73.Controls.Add(Me.Label902)
        Me.GroupControl73.Controls.Add(Me.txtDB001796)
        Me.GroupControl73.Controls.Add(Me.Label901)
        Me.GroupControl73.Controls.Add(Me.txtDB001795)
        Me.GroupControl73.Controls.Add(Me.Label900)
        Me.GroupControl73.Controls.Add(Me.Label899)
        Me.GroupControl73.Controls.Add(Me.txtDB001794)
        Me.GroupControl73.Controls.Add(Me.Label898)
        Me.GroupControl73.Controls.Add(Me.txtDB001793)
        Me.GroupControl73.Controls.Add(Me.txtDB001792)
        Me.GroupControl73.Controls.Add(Me.Label897)
        Me.GroupControl73.Controls.Add(Me.txtDB001791)
        Me.GroupControl73.Controls.Add(Me.Label896)
        Me.GroupControl73.Location = New System.Drawing.Point(3, 3)
        Me.GroupControl73.Name = "GroupControl73"
        Me.GroupControl73.Size = New System.Drawing.Size(878, 142)
        Me.GroupControl73.TabIndex = 0
        Me.GroupControl73.Text = "DATI RELATIVI ALL’ASSEGNO UNICO"
        '
        'txtDB001805
        '
        Me.txtDB001805.Location = New System.Drawing.Point(659, 117)
        Me.txtDB001805.Name = "txtDB001805"
        Me.txtDB001805.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001805.Properties.MaxLength = 16
        Me.txtDB001805.Size = New System.Drawing.Size(160, 20)
        Me.txtDB001805.TabIndex = 59
        '
        'Label910
        '
        Me.Label910.AutoSize = True
        Me.Label910.Location = New System.Drawing.Point(660, 101)
        Me.Label910.Name = "Label910"
        Me.Label910.Size = New System.Drawing.Size(168, 13)
        Me.Label910.TabIndex = 58
        Me.Label910.Text = "805 - Codice fiscale altro genitore"
        '
        'Label909
        '
        Me.Label909.BackColor = System.Drawing.Color.Transparent
        Me.Label909.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label909.Location = New System.Drawing.Point(548, 101)
        Me.Label909.Name = "Label909"
        Me.Label909.Size = New System.Drawing.Size(97, 12)
        Me.Label909.TabIndex = 57
        Me.Label909.Text = "804 - N. MESI 50%"
        Me.Label909.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001804
        '
        Me.txtDB001804.EditValue = "0"
        Me.txtDB001804.Location = New System.Drawing.Point(570, 117)
        Me.txtDB001804.Name = "txtDB001804"
        Me.txtDB001804.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001804.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDB001804.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001804.Properties.MaxLength = 6
        Me.txtDB001804.Properties.NullText = "0"
        Me.txtDB001804.Properties.NullValuePrompt = "0"
        Me.txtDB001804.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001804.Size = New System.Drawing.Size(52, 20)
        Me.txtDB001804.TabIndex = 56
        '
        'Label908
        '
        Me.Label908.BackColor = System.Drawing.Color.Transparent
        Me.Label908.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label908.Location = New System.Drawing.Point(433, 102)
        Me.Label908.Name = "Label908"
        Me.Label908.Size = New System.Drawing.Size(109, 13)
        Me.Label908.TabIndex = 55
        Me.Label908.Text = "803 - N. MESI 100%"
        Me.Label908.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001803
        '
        Me.txtDB001803.EditValue = "0"
        Me.txtDB001803.Location = New System.Drawing.Point(464, 118)
        Me.txtDB001803.Name = "txtDB001803"
        Me.txtDB001803.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001803.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDB001803.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001803.Properties.MaxLength = 6
        Me.txtDB001803.Properties.NullText = "0"
        Me.txtDB001803.Properties.NullValuePrompt = "0"
        Me.txtDB001803.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001803.Size = New System.Drawing.Size(52, 20)
        Me.txtDB001803.TabIndex = 54
        '
        'txtDB001802
        '
        Me.txtDB001802.Location = New System.Drawing.Point(213, 117)
        Me.txtDB001802.Name = "txtDB001802"
        Me.txtDB001802.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001802.Properties.MaxLength = 16
        Me.txtDB001802.Size = New System.Drawing.Size(160, 20)
        Me.txtDB001802.TabIndex = 53
        '
        'Label907
        '
        Me.Label907.AutoSize = True
        Me.Label907.Location = New System.Drawing.Point(172, 101)
        Me.Label907.Name = "Label907"
        Me.Label907.Size = New System.Drawing.Size(255, 13)
        Me.Label907.TabIndex = 52
        Me.Label907.Text = "802 - Codice fiscale genitore/affidatario beneficiario"
        '
        'txtDB001801
        '
        Me.txtDB001801.Location = New System.Drawing.Point(5, 117)
        Me.txtDB001801.Name = "txtDB001801"
        Me.txtDB001801.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001801.Properties.MaxLength = 16
        Me.txtDB001801.Size = New System.Drawing.Size(160, 20)
        Me.txtDB001801.TabIndex = 51
        '
        'Label906
        '
        Me.Label906.AutoSize = True
        Me.Label906.Location = New System.Drawing.Point(6, 101)
        Me.Label906.Name = "Label906"
        Me.Label906.Size = New System.Drawing.Size(125, 13)
        Me.Label906.TabIndex = 50
        Me.Label906.Text = "801 - Codice fiscale figlio"
        '
        'txtDB001800
        '
        Me.txtDB001800.Location = New System.Drawing.Point(659, 78)
        Me.txtDB001800.Name = "txtDB001800"
        Me.txtDB001800.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001800.Properties.MaxLength = 16
        Me.txtDB001800.Size = New System.Drawing.Size(160, 20)
        Me.txtDB001800.TabIndex = 49
        '
        'Label905
        '
        Me.Label905.AutoSize = True
        Me.Label905.Location = New System.Drawing.Point(660, 62)
        Me.Label905.Name = "Label905"
        Me.Label905.Size = New System.Drawing.Size(168, 13)
        Me.Label905.TabIndex = 48
        Me.Label905.Text = "800 - Codice fiscale altro genitore"
        '
        'Label904
        '
        Me.Label904.BackColor = System.Drawing.Color.Transparent
        Me.Label904.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label904.Location = New System.Drawing.Point(548, 62)
        Me.Label904.Name = "Label904"
        Me.Label904.Size = New System.Drawing.Size(97, 13)
        Me.Label904.TabIndex = 47
        Me.Label904.Text = "799 - N. MESI 50%"
        Me.Label904.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001799
        '
        Me.txtDB001799.EditValue = "0"
        Me.txtDB001799.Location = New System.Drawing.Point(570, 78)
        Me.txtDB001799.Name = "txtDB001799"
        Me.txtDB001799.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001799.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDB001799.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001799.Properties.MaxLength = 6
        Me.txtDB001799.Properties.NullText = "0"
        Me.txtDB001799.Properties.NullValuePrompt = "0"
        Me.txtDB001799.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001799.Size = New System.Drawing.Size(52, 20)
        Me.txtDB001799.TabIndex = 46
        '
        'Label903
        '
        Me.Label903.BackColor = System.Drawing.Color.Transparent
        Me.Label903.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label903.Location = New System.Drawing.Point(433, 63)
        Me.Label903.Name = "Label903"
        Me.Label903.Size = New System.Drawing.Size(109, 13)
        Me.Label903.TabIndex = 45
        Me.Label903.Text = "798 - N. MESI 100%"
        Me.Label903.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001798
        '
        Me.txtDB001798.EditValue = "0"
        Me.txtDB001798.Location = New System.Drawing.Point(464, 80)
        Me.txtDB001798.Name = "txtDB001798"
        Me.txtDB001798.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001798.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDB001798.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001798.Properties.MaxLength = 6
        Me.txtDB001798.Properties.NullText = "0"
        Me.txtDB001798.Properties.NullValuePrompt = "0"
        Me.txtDB001798.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001798.Size = New System.Drawing.Size(52, 20)
        Me.txtDB001798.TabIndex = 44
        '
        'txtDB001797
        '
        Me.txtDB001797.Location = New System.Drawing.Point(213, 78)
        Me.txtDB001797.Name = "txtDB001797"
        Me.txtDB001797.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001797.Properties.MaxLength = 16
        Me.txtDB001797.Size = New System.Drawing.Size(160, 20)
        Me.txtDB001797.TabIndex = 43
        '
        'Label902
        '
        Me.Label902.AutoSize = True
        Me.Label902.Location = New System.Drawing.Point(172, 62)
        Me.Label902.Name = "Label902"
        Me.Label902.Size = New System.Drawing.Size(255, 13)
        Me.Label902.TabIndex = 42
        Me.Label902.Text = "797 - Codice fiscale genitore/affidatario beneficiario"
        '
        'txtDB001796
        '
        Me.txtDB001796.Location = New System.Drawing.Point(5, 78)
        Me.txtDB001796.Name = "txtDB001796"
        Me.txtDB001796.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001796.Properties.MaxLength = 16
        Me.txtDB001796.Size = New System.Drawing.Size(160, 20)
        Me.txtDB001796.TabIndex = 41
        '
        'Label901
        '
        Me.Label901.AutoSize = True
        Me.Label901.Location = New System.Drawing.Point(6, 62)
        Me.Label901.Name = "Label901"
        Me.Label901.Size = New System.Drawing.Size(125, 13)
        Me.Label901.TabIndex = 40
        Me.Label901.Text = "796 - Codice fiscale figlio"
        '
        'txtDB001795
        '
        Me.txtDB001795.Location = New System.Drawing.Point(659, 39)
        Me.txtDB001795.Name = "txtDB001795"
        Me.txtDB001795.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001795.Properties.MaxLength = 16
        Me.txtDB001795.Size = New System.Drawing.Size(160, 20)
        Me.txtDB001795.TabIndex = 39
        '
        'Label900
        '
        Me.Label900.AutoSize = True
        Me.Label900.Location = New System.Drawing.Point(660, 23)
        Me.Label900.Name = "Label900"
        Me.Label900.Size = New System.Drawing.Size(168, 13)
        Me.Label900.TabIndex = 38
        Me.Label900.Text = "795 - Codice fiscale altro genitore"
        '
        'Label899
        '
        Me.Label899.BackColor = System.Drawing.Color.Transparent
        Me.Label899.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label899.Location = New System.Drawing.Point(548, 23)
        Me.Label899.Name = "Label899"
        Me.Label899.Size = New System.Drawing.Size(97, 13)
        Me.Label899.TabIndex = 37
        Me.Label899.Text = "794 - N. MESI 50%"
        Me.Label899.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001794
        '
        Me.txtDB001794.EditValue = "0"
        Me.txtDB001794.Location = New System.Drawing.Point(570, 39)
        Me.txtDB001794.Name = "txtDB001794"
        Me.txtDB001794.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001794.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDB001794.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001794.Properties.MaxLength = 6
        Me.txtDB001794.Properties.NullText = "0"
        Me.txtDB001794.Properties.NullValuePrompt = "0"
        Me.txtDB001794.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001794.Size = New System.Drawing.Size(52, 20)
        Me.txtDB001794.TabIndex = 36
        '
        'Label898
        '
        Me.Label898.BackColor = System.Drawing.Color.Transparent
        Me.Label898.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label898.Location = New System.Drawing.Point(433, 24)
        Me.Label898.Name = "Label898"
        Me.Label898.Size = New System.Drawing.Size(109, 13)
        Me.Label898.TabIndex = 35
        Me.Label898.Text = "793 - N. MESI 100%"
        Me.Label898.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001793
        '
        Me.txtDB001793.EditValue = "0"
        Me.txtDB001793.Location = New System.Drawing.Point(464, 40)
        Me.txtDB001793.Name = "txtDB001793"
        Me.txtDB001793.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDB001793.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDB001793.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001793.Properties.MaxLength = 6
        Me.txtDB001793.Properties.NullText = "0"
        Me.txtDB001793.Properties.NullValuePrompt = "0"
        Me.txtDB001793.Properties.UseMaskAsDisplayFormat = True
        Me.txtDB001793.Size = New System.Drawing.Size(52, 20)
        Me.txtDB001793.TabIndex = 34
        '
        'txtDB001792
        '
        Me.txtDB001792.Location = New System.Drawing.Point(213, 39)
        Me.txtDB001792.Name = "txtDB001792"
        Me.txtDB001792.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001792.Properties.MaxLength = 16
        Me.txtDB001792.Size = New System.Drawing.Size(160, 20)
        Me.txtDB001792.TabIndex = 33
        '
        'Label897
        '
        Me.Label897.AutoSize = True
        Me.Label897.Location = New System.Drawing.Point(172, 23)
        Me.Label897.Name = "Label897"
        Me.Label897.Size = New System.Drawing.Size(255, 13)
        Me.Label897.TabIndex = 32
        Me.Label897.Text = "792 - Codice fiscale genitore/affidatario beneficiario"
        '
        'txtDB001791
        '
        Me.txtDB001791.Location = New System.Drawing.Point(5, 39)
        Me.txtDB001791.Name = "txtDB001791"
        Me.txtDB001791.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001791.Properties.MaxLength = 16
        Me.txtDB001791.Size = New System.Drawing.Size(160, 20)
        Me.txtDB001791.TabIndex = 31
        '
        'Label896
        '
        Me.Label896.AutoSize = True
        Me.Label896.Location = New System.Drawing.Point(6, 23)
        Me.Label896.Name = "Label896"
        Me.Label896.Size = New System.Drawing.Size(125, 13)
        Me.Label896.TabIndex = 30
        Me.Label896.Text = "791 - Codice fiscale figlio"
        '
        'UiTabPageG13
        '
        Me.UiTabPageG13.Controls.Add(Me.GroupControl37)
        Me.UiTabPageG13.Controls.Add(Me.GroupControl36)
        Me.UiTabPageG13.Controls.Add(Me.GroupControl27)
        Me.UiTabPageG13.Name = "UiTabPageG13"
        Me.UiTabPageG13.Size = New System.Drawing.Size(1244, 544)
        Me.UiTabPageG13.Text = "PREV. ED ASSIST. pag.13"
        '
        'GroupControl37
        '
        Me.GroupControl37.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl37.Controls.Add(Me.txtDC001042)
        Me.GroupControl37.Controls.Add(Me.txtDC001041)
        Me.GroupControl37.Controls.Add(Me.txtDC001043)
        Me.GroupControl37.Controls.Add(Me.txtDC001039)
        Me.GroupControl37.Controls.Add(Me.chkDC001044_12)
        Me.GroupControl37.Controls.Add(Me.chkDC001044_11)
        Me.GroupControl37.Controls.Add(Me.chkDC001044_10)
        Me.GroupControl37.Controls.Add(Me.chkDC001044_9)
        Me.GroupControl37.Controls.Add(Me.chkDC001044_8)
        Me.GroupControl37.Controls.Add(Me.chkDC001044_7)
        Me.GroupControl37.Controls.Add(Me.chkDC001044_6)
        Me.GroupControl37.Controls.Add(Me.chkDC001044_5)
        Me.GroupControl37.Controls.Add(Me.chkDC001044_4)
        Me.GroupControl37.Controls.Add(Me.chkDC001044_3)
        Me.GroupControl37.Controls.Add(Me.chkDC001044_2)
        Me.GroupControl37.Controls.Add(Me.chkDC001044_1)
        Me.GroupControl37.Controls.Add(Me.chkDC001040_12)
        Me.GroupControl37.Controls.Add(Me.chkDC001040_11)
        Me.GroupControl37.Controls.Add(Me.chkDC001040_10)
        Me.GroupControl37.Controls.Add(Me.chkDC001040_9)
        Me.GroupControl37.Controls.Add(Me.chkDC001040_8)
        Me.GroupControl37.Controls.Add(Me.chkDC001040_7)
        Me.GroupControl37.Controls.Add(Me.chkDC001040_6)
        Me.GroupControl37.Controls.Add(Me.chkDC001040_5)
        Me.GroupControl37.Controls.Add(Me.chkDC001040_4)
        Me.GroupControl37.Controls.Add(Me.chkDC001040_3)
        Me.GroupControl37.Controls.Add(Me.chkDC001040_2)
        Me.GroupControl37.Controls.Add(Me.chkDC001040_1)
        Me.GroupControl37.Controls.Add(Me.chkDC001038_12)
        Me.GroupControl37.Controls.Add(Me.chkDC001038_11)
        Me.GroupControl37.Controls.Add(Me.chkDC001038_10)
        Me.GroupControl37.Controls.Add(Me.chkDC001038_9)
        Me.GroupControl37.Controls.Add(Me.chkDC001038_8)
        Me.GroupControl37.Controls.Add(Me.chkDC001038_7)
        Me.GroupControl37.Controls.Add(Me.chkDC001038_6)
        Me.GroupControl37.Controls.Add(Me.chkDC001038_5)
        Me.GroupControl37.Controls.Add(Me.chkDC001038_4)
        Me.GroupControl37.Controls.Add(Me.chkDC001038_3)
        Me.GroupControl37.Controls.Add(Me.chkDC001038_2)
        Me.GroupControl37.Controls.Add(Me.chkDC001038_1)
        Me.GroupControl37.Controls.Add(Me.chkDC001037)
        Me.GroupControl37.Controls.Add(Me.Label244)
        Me.GroupControl37.Controls.Add(Me.Label245)
        Me.GroupControl37.Controls.Add(Me.txtDC001036)
        Me.GroupControl37.Controls.Add(Me.txtDC001035)
        Me.GroupControl37.Controls.Add(Me.txtDC001034)
        Me.GroupControl37.Controls.Add(Me.txtDC001033)
        Me.GroupControl37.Controls.Add(Me.txtDC001032)
        Me.GroupControl37.Controls.Add(Me.txtDC001031)
        Me.GroupControl37.Controls.Add(Me.txtDC001030)
        Me.GroupControl37.Controls.Add(Me.txtDC001029)
        Me.GroupControl37.Controls.Add(Me.txtDC001028)
        Me.GroupControl37.Controls.Add(Me.txtDC001027)
        Me.GroupControl37.Controls.Add(Me.txtDC001026)
        Me.GroupControl37.Controls.Add(Me.txtDC001025)
        Me.GroupControl37.Controls.Add(Me.txtDC001024)
        Me.GroupControl37.Controls.Add(Me.txtDC001023)
        Me.GroupControl37.Controls.Add(Me.txtDC001022)
        Me.GroupControl37.Controls.Add(Me.txtDC001021)
        Me.GroupControl37.Controls.Add(Me.txtDC001020)
        Me.GroupControl37.Controls.Add(Me.txtDC001019)
        Me.GroupControl37.Controls.Add(Me.txtDC001018)
        Me.GroupControl37.Controls.Add(Me.txtDC001017)
        Me.GroupControl37.Controls.Add(Me.txtDC001016)
        Me.GroupControl37.Controls.Add(Me.txtDC001015)
        Me.GroupControl37.Controls.Add(Me.txtDC001014)
        Me.GroupControl37.Controls.Add(Me.txtDC001B13)
        Me.GroupControl37.Controls.Add(Me.txtDC001A13)
        Me.GroupControl37.Controls.Add(Me.txtDC001012)
        Me.GroupControl37.Controls.Add(Me.txtDC001011)
        Me.GroupControl37.Controls.Add(Me.txtDC001010)
        Me.GroupControl37.Controls.Add(Me.txtDC001009)
        Me.GroupControl37.Controls.Add(Me.Label829)
        Me.GroupControl37.Controls.Add(Me.Label828)
        Me.GroupControl37.Controls.Add(Me.Label698)
        Me.GroupControl37.Controls.Add(Me.Label699)
        Me.GroupControl37.Controls.Add(Me.Label673)
        Me.GroupControl37.Controls.Add(Me.Label671)
        Me.GroupControl37.Controls.Add(Me.Label670)
        Me.GroupControl37.Controls.Add(Me.Label669)
        Me.GroupControl37.Controls.Add(Me.Label668)
        Me.GroupControl37.Controls.Add(Me.Label667)
        Me.GroupControl37.Controls.Add(Me.Label253)
        Me.GroupControl37.Controls.Add(Me.Label666)
        Me.GroupControl37.Controls.Add(Me.Label254)
        Me.GroupControl37.Controls.Add(Me.Label665)
        Me.GroupControl37.Controls.Add(Me.Label255)
        Me.GroupControl37.Controls.Add(Me.Label664)
        Me.GroupControl37.Controls.Add(Me.Label256)
        Me.GroupControl37.Controls.Add(Me.Label663)
        Me.GroupControl37.Controls.Add(Me.Label257)
        Me.GroupControl37.Controls.Add(Me.Label252)
        Me.GroupControl37.Controls.Add(Me.Label251)
        Me.GroupControl37.Controls.Add(Me.Label250)
        Me.GroupControl37.Controls.Add(Me.Label249)
        Me.GroupControl37.Controls.Add(Me.Label248)
        Me.GroupControl37.Controls.Add(Me.Label247)
        Me.GroupControl37.Controls.Add(Me.Label240)
        Me.GroupControl37.Controls.Add(Me.Label241)
        Me.GroupControl37.Controls.Add(Me.Label242)
        Me.GroupControl37.Controls.Add(Me.Label243)
        Me.GroupControl37.Controls.Add(Me.Label672)
        Me.GroupControl37.Controls.Add(Me.Label246)
        Me.GroupControl37.Location = New System.Drawing.Point(3, 146)
        Me.GroupControl37.Name = "GroupControl37"
        Me.GroupControl37.Size = New System.Drawing.Size(1238, 388)
        Me.GroupControl37.TabIndex = 14
        Me.GroupControl37.Text = "INPS - SEZIONE 2 INPS LAVORATORI SUBORDINATI GESTIONE DIPENDENTI PUBBLICI"
        '
        'txtDC001042
        '
        Me.txtDC001042.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDC001042.Location = New System.Drawing.Point(28, 352)
        Me.txtDC001042.Name = "txtDC001042"
        Me.txtDC001042.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDC001042.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDC001042.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDC001042.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDC001042.Properties.MaskSettings.Set("mask", "n")
        Me.txtDC001042.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDC001042.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDC001042.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDC001042.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        Me.txtDC001042.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDC001042.Properties.MaxLength = 11
        Me.txtDC001042.Properties.NullText = "0"
        Me.txtDC001042.Properties.NullValuePrompt = "0"
        Me.txtDC001042.Properties.UseMaskAsDisplayFormat = True
        Me.txtDC001042.Size = New System.Drawing.Size(100, 20)
        Me.txtDC001042.TabIndex = 193
        '
        'txtDC001041
        '
        Me.txtDC001041.Location = New System.Drawing.Point(501, 310)
        Me.txtDC001041.Name = "txtDC001041"
        Me.txtDC001041.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDC001041.Properties.MaxLength = 16
        Me.txtDC001041.Size = New System.Drawing.Size(160, 20)
        Me.txtDC001041.TabIndex = 192
        '
        'txtDC001043
        '
        Me.txtDC001043.Location = New System.Drawing.Point(159, 352)
        Me.txtDC001043.Name = "txtDC001043"
        Me.txtDC001043.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDC001043.Properties.MaxLength = 16
        Me.txtDC001043.Size = New System.Drawing.Size(160, 20)
        Me.txtDC001043.TabIndex = 191
        '
        'txtDC001039
        '
        Me.txtDC001039.Location = New System.Drawing.Point(562, 268)
        Me.txtDC001039.Name = "txtDC001039"
        Me.txtDC001039.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDC001039.Properties.MaxLength = 16
        Me.txtDC001039.Size = New System.Drawing.Size(160, 20)
        Me.txtDC001039.TabIndex = 190
        '
        'chkDC001044_12
        '
        Me.chkDC001044_12.Location = New System.Drawing.Point(757, 352)
        Me.chkDC001044_12.Name = "chkDC001044_12"
        Me.chkDC001044_12.Properties.Caption = "D"
        Me.chkDC001044_12.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001044_12.TabIndex = 189
        '
        'chkDC001044_11
        '
        Me.chkDC001044_11.Location = New System.Drawing.Point(717, 352)
        Me.chkDC001044_11.Name = "chkDC001044_11"
        Me.chkDC001044_11.Properties.Caption = "N"
        Me.chkDC001044_11.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001044_11.TabIndex = 188
        '
        'chkDC001044_10
        '
        Me.chkDC001044_10.Location = New System.Drawing.Point(677, 352)
        Me.chkDC001044_10.Name = "chkDC001044_10"
        Me.chkDC001044_10.Properties.Caption = "O"
        Me.chkDC001044_10.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001044_10.TabIndex = 187
        '
        'chkDC001044_9
        '
        Me.chkDC001044_9.Location = New System.Drawing.Point(637, 352)
        Me.chkDC001044_9.Name = "chkDC001044_9"
        Me.chkDC001044_9.Properties.Caption = "S"
        Me.chkDC001044_9.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001044_9.TabIndex = 186
        '
        'chkDC001044_8
        '
        Me.chkDC001044_8.Location = New System.Drawing.Point(597, 352)
        Me.chkDC001044_8.Name = "chkDC001044_8"
        Me.chkDC001044_8.Properties.Caption = "A"
        Me.chkDC001044_8.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001044_8.TabIndex = 185
        '
        'chkDC001044_7
        '
        Me.chkDC001044_7.Location = New System.Drawing.Point(557, 352)
        Me.chkDC001044_7.Name = "chkDC001044_7"
        Me.chkDC001044_7.Properties.Caption = "L"
        Me.chkDC001044_7.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001044_7.TabIndex = 184
        '
        'chkDC001044_6
        '
        Me.chkDC001044_6.Location = New System.Drawing.Point(517, 352)
        Me.chkDC001044_6.Name = "chkDC001044_6"
        Me.chkDC001044_6.Properties.Caption = "G"
        Me.chkDC001044_6.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001044_6.TabIndex = 183
        '
        'chkDC001044_5
        '
        Me.chkDC001044_5.Location = New System.Drawing.Point(477, 352)
        Me.chkDC001044_5.Name = "chkDC001044_5"
        Me.chkDC001044_5.Properties.Caption = "M"
        Me.chkDC001044_5.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001044_5.TabIndex = 182
        '
        'chkDC001044_4
        '
        Me.chkDC001044_4.Location = New System.Drawing.Point(437, 352)
        Me.chkDC001044_4.Name = "chkDC001044_4"
        Me.chkDC001044_4.Properties.Caption = "A"
        Me.chkDC001044_4.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001044_4.TabIndex = 181
        '
        'chkDC001044_3
        '
        Me.chkDC001044_3.Location = New System.Drawing.Point(397, 352)
        Me.chkDC001044_3.Name = "chkDC001044_3"
        Me.chkDC001044_3.Properties.Caption = "M"
        Me.chkDC001044_3.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001044_3.TabIndex = 180
        '
        'chkDC001044_2
        '
        Me.chkDC001044_2.Location = New System.Drawing.Point(365, 352)
        Me.chkDC001044_2.Name = "chkDC001044_2"
        Me.chkDC001044_2.Properties.Caption = "F"
        Me.chkDC001044_2.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001044_2.TabIndex = 179
        '
        'chkDC001044_1
        '
        Me.chkDC001044_1.Location = New System.Drawing.Point(325, 352)
        Me.chkDC001044_1.Name = "chkDC001044_1"
        Me.chkDC001044_1.Properties.Caption = "G"
        Me.chkDC001044_1.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001044_1.TabIndex = 178
        '
        'chkDC001040_12
        '
        Me.chkDC001040_12.Location = New System.Drawing.Point(461, 310)
        Me.chkDC001040_12.Name = "chkDC001040_12"
        Me.chkDC001040_12.Properties.Caption = "D"
        Me.chkDC001040_12.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001040_12.TabIndex = 177
        '
        'chkDC001040_11
        '
        Me.chkDC001040_11.Location = New System.Drawing.Point(421, 310)
        Me.chkDC001040_11.Name = "chkDC001040_11"
        Me.chkDC001040_11.Properties.Caption = "N"
        Me.chkDC001040_11.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001040_11.TabIndex = 176
        '
        'chkDC001040_10
        '
        Me.chkDC001040_10.Location = New System.Drawing.Point(381, 310)
        Me.chkDC001040_10.Name = "chkDC001040_10"
        Me.chkDC001040_10.Properties.Caption = "O"
        Me.chkDC001040_10.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001040_10.TabIndex = 175
        '
        'chkDC001040_9
        '
        Me.chkDC001040_9.Location = New System.Drawing.Point(341, 310)
        Me.chkDC001040_9.Name = "chkDC001040_9"
        Me.chkDC001040_9.Properties.Caption = "S"
        Me.chkDC001040_9.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001040_9.TabIndex = 174
        '
        'chkDC001040_8
        '
        Me.chkDC001040_8.Location = New System.Drawing.Point(301, 310)
        Me.chkDC001040_8.Name = "chkDC001040_8"
        Me.chkDC001040_8.Properties.Caption = "A"
        Me.chkDC001040_8.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001040_8.TabIndex = 173
        '
        'chkDC001040_7
        '
        Me.chkDC001040_7.Location = New System.Drawing.Point(261, 310)
        Me.chkDC001040_7.Name = "chkDC001040_7"
        Me.chkDC001040_7.Properties.Caption = "L"
        Me.chkDC001040_7.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001040_7.TabIndex = 172
        '
        'chkDC001040_6
        '
        Me.chkDC001040_6.Location = New System.Drawing.Point(221, 310)
        Me.chkDC001040_6.Name = "chkDC001040_6"
        Me.chkDC001040_6.Properties.Caption = "G"
        Me.chkDC001040_6.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001040_6.TabIndex = 171
        '
        'chkDC001040_5
        '
        Me.chkDC001040_5.Location = New System.Drawing.Point(181, 310)
        Me.chkDC001040_5.Name = "chkDC001040_5"
        Me.chkDC001040_5.Properties.Caption = "M"
        Me.chkDC001040_5.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001040_5.TabIndex = 170
        '
        'chkDC001040_4
        '
        Me.chkDC001040_4.Location = New System.Drawing.Point(141, 310)
        Me.chkDC001040_4.Name = "chkDC001040_4"
        Me.chkDC001040_4.Properties.Caption = "A"
        Me.chkDC001040_4.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001040_4.TabIndex = 169
        '
        'chkDC001040_3
        '
        Me.chkDC001040_3.Location = New System.Drawing.Point(101, 310)
        Me.chkDC001040_3.Name = "chkDC001040_3"
        Me.chkDC001040_3.Properties.Caption = "M"
        Me.chkDC001040_3.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001040_3.TabIndex = 168
        '
        'chkDC001040_2
        '
        Me.chkDC001040_2.Location = New System.Drawing.Point(69, 310)
        Me.chkDC001040_2.Name = "chkDC001040_2"
        Me.chkDC001040_2.Properties.Caption = "F"
        Me.chkDC001040_2.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001040_2.TabIndex = 167
        '
        'chkDC001040_1
        '
        Me.chkDC001040_1.Location = New System.Drawing.Point(29, 310)
        Me.chkDC001040_1.Name = "chkDC001040_1"
        Me.chkDC001040_1.Properties.Caption = "G"
        Me.chkDC001040_1.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001040_1.TabIndex = 166
        '
        'chkDC001038_12
        '
        Me.chkDC001038_12.Location = New System.Drawing.Point(515, 268)
        Me.chkDC001038_12.Name = "chkDC001038_12"
        Me.chkDC001038_12.Properties.Caption = "D"
        Me.chkDC001038_12.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001038_12.TabIndex = 165
        '
        'chkDC001038_11
        '
        Me.chkDC001038_11.Location = New System.Drawing.Point(475, 268)
        Me.chkDC001038_11.Name = "chkDC001038_11"
        Me.chkDC001038_11.Properties.Caption = "N"
        Me.chkDC001038_11.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001038_11.TabIndex = 164
        '
        'chkDC001038_10
        '
        Me.chkDC001038_10.Location = New System.Drawing.Point(435, 268)
        Me.chkDC001038_10.Name = "chkDC001038_10"
        Me.chkDC001038_10.Properties.Caption = "O"
        Me.chkDC001038_10.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001038_10.TabIndex = 163
        '
        'chkDC001038_9
        '
        Me.chkDC001038_9.Location = New System.Drawing.Point(395, 268)
        Me.chkDC001038_9.Name = "chkDC001038_9"
        Me.chkDC001038_9.Properties.Caption = "S"
        Me.chkDC001038_9.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001038_9.TabIndex = 162
        '
        'chkDC001038_8
        '
        Me.chkDC001038_8.Location = New System.Drawing.Point(355, 268)
        Me.chkDC001038_8.Name = "chkDC001038_8"
        Me.chkDC001038_8.Properties.Caption = "A"
        Me.chkDC001038_8.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001038_8.TabIndex = 161
        '
        'chkDC001038_7
        '
        Me.chkDC001038_7.Location = New System.Drawing.Point(315, 268)
        Me.chkDC001038_7.Name = "chkDC001038_7"
        Me.chkDC001038_7.Properties.Caption = "L"
        Me.chkDC001038_7.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001038_7.TabIndex = 160
        '
        'chkDC001038_6
        '
        Me.chkDC001038_6.Location = New System.Drawing.Point(275, 268)
        Me.chkDC001038_6.Name = "chkDC001038_6"
        Me.chkDC001038_6.Properties.Caption = "G"
        Me.chkDC001038_6.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001038_6.TabIndex = 159
        '
        'chkDC001038_5
        '
        Me.chkDC001038_5.Location = New System.Drawing.Point(235, 268)
        Me.chkDC001038_5.Name = "chkDC001038_5"
        Me.chkDC001038_5.Properties.Caption = "M"
        Me.chkDC001038_5.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001038_5.TabIndex = 158
        '
        'chkDC001038_4
        '
        Me.chkDC001038_4.Location = New System.Drawing.Point(195, 268)
        Me.chkDC001038_4.Name = "chkDC001038_4"
        Me.chkDC001038_4.Properties.Caption = "A"
        Me.chkDC001038_4.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001038_4.TabIndex = 157
        '
        'chkDC001038_3
        '
        Me.chkDC001038_3.Location = New System.Drawing.Point(155, 268)
        Me.chkDC001038_3.Name = "chkDC001038_3"
        Me.chkDC001038_3.Properties.Caption = "M"
        Me.chkDC001038_3.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001038_3.TabIndex = 156
        '
        'chkDC001038_2
        '
        Me.chkDC001038_2.Location = New System.Drawing.Point(123, 268)
        Me.chkDC001038_2.Name = "chkDC001038_2"
        Me.chkDC001038_2.Properties.Caption = "F"
        Me.chkDC001038_2.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001038_2.TabIndex = 155
        '
        'chkDC001038_1
        '
        Me.chkDC001038_1.Location = New System.Drawing.Point(83, 268)
        Me.chkDC001038_1.Name = "chkDC001038_1"
        Me.chkDC001038_1.Properties.Caption = "G"
        Me.chkDC001038_1.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001038_1.TabIndex = 154
        '
        'chkDC001037
        '
        Me.chkDC001037.Location = New System.Drawing.Point(21, 268)
        Me.chkDC001037.Name = "chkDC001037"
        Me.chkDC001037.Properties.Caption = ""
        Me.chkDC001037.Size = New System.Drawing.Size(23, 20)
        Me.chkDC001037.TabIndex = 153
        '
        'Label244
        '
        Me.Label244.BackColor = System.Drawing.Color.Transparent
        Me.Label244.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label244.Location = New System.Drawing.Point(12, 249)
        Me.Label244.Name = "Label244"
        Me.Label244.Size = New System.Drawing.Size(51, 16)
        Me.Label244.TabIndex = 151
        Me.Label244.Text = "37 - Tutti"
        Me.Label244.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label245
        '
        Me.Label245.BackColor = System.Drawing.Color.Transparent
        Me.Label245.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label245.Location = New System.Drawing.Point(201, 249)
        Me.Label245.Name = "Label245"
        Me.Label245.Size = New System.Drawing.Size(152, 16)
        Me.Label245.TabIndex = 152
        Me.Label245.Text = "38 - Tutti con l’esclusione di"
        Me.Label245.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDC001036
        '
        Me.txtDC001036.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDC001036.Location = New System.Drawing.Point(692, 213)
        Me.txtDC001036.Name = "txtDC001036"
        Me.txtDC001036.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDC001036.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDC001036.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDC001036.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDC001036.Properties.MaskSettings.Set("mask", "n")
        Me.txtDC001036.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDC001036.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDC001036.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDC001036.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        Me.txtDC001036.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.txtDC001036.Properties.MaxLength = 11
        Me.txtDC001036.Properties.NullText = "0"
        Me.txtDC001036.Properties.NullValuePrompt = "0"
        Me.txtDC001036.Properties.UseMaskAsDisplayFormat = True
        Me.txtDC001036.Size = New System.Drawing.Size(100, 20)
        Me.txtDC001036.TabIndex = 150
        '
        'txtDC001035
        '
        Me.txtDC001035.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDC001035.Location = New System.Drawing.Point(429, 213)
        Me.txtDC001035.Name = "txtDC001035"
        Me.txtDC001035.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDC001035.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDC001035.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDC001035.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.txtDC001035.Properties.MaskSettings.Set("mask", "n")
        Me.txtDC001035.Properties.MaskSettings.Set("hideInsignificantZeros", False)
        Me.txtDC001035.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.txtDC001035.Properties.MaskSettings.Set("autoHideDecimalSeparator", False)
        Me.txtDC001035.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))

    End Sub


End Class
