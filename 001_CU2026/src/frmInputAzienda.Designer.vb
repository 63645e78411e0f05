<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInputAzienda
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GridControlAziende = New DevExpress.XtraGrid.GridControl()
        Me.GridViewAziende = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colCodiceAZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCF = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCOGNOME = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNOME = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cmdNuova = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdModifica = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdSalva = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdScegli = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControlAzienda = New DevExpress.XtraEditors.GroupControl()
        Me.lblCodiceAZ = New System.Windows.Forms.Label()
        Me.txtCodiceAZ = New DevExpress.XtraEditors.TextEdit()
        Me.lblCF = New System.Windows.Forms.Label()
        Me.txtCF = New DevExpress.XtraEditors.TextEdit()
        Me.chkPersona = New DevExpress.XtraEditors.CheckEdit()
        Me.lblCOGNOME = New System.Windows.Forms.Label()
        Me.txtCOGNOME = New DevExpress.XtraEditors.TextEdit()
        Me.lblNOME = New System.Windows.Forms.Label()
        Me.txtNOME = New DevExpress.XtraEditors.TextEdit()
        Me.lblRS = New System.Windows.Forms.Label()
        Me.txtRS = New DevExpress.XtraEditors.TextEdit()
        Me.lblTEL_FAX = New System.Windows.Forms.Label()
        Me.txtTEL_FAX = New DevExpress.XtraEditors.TextEdit()
        Me.lblEMAIL = New System.Windows.Forms.Label()
        Me.txtEMAIL = New DevExpress.XtraEditors.TextEdit()
        Me.lblCOMUNE = New System.Windows.Forms.Label()
        Me.txtCOMUNE = New DevExpress.XtraEditors.TextEdit()
        Me.lblPR = New System.Windows.Forms.Label()
        Me.txtPR = New DevExpress.XtraEditors.TextEdit()
        Me.lblCAP = New System.Windows.Forms.Label()
        Me.txtCAP = New DevExpress.XtraEditors.TextEdit()
        Me.lblINDIRIZZO = New System.Windows.Forms.Label()
        Me.txtINDIRIZZO = New DevExpress.XtraEditors.TextEdit()
        Me.lblRCF = New System.Windows.Forms.Label()
        Me.txtRCF = New DevExpress.XtraEditors.TextEdit()
        Me.lblRCODICECARICA = New System.Windows.Forms.Label()
        Me.txtRCODICECARICA = New DevExpress.XtraEditors.TextEdit()
        Me.lblRCOGNOME = New System.Windows.Forms.Label()
        Me.txtRCOGNOME = New DevExpress.XtraEditors.TextEdit()
        Me.lblRNOME = New System.Windows.Forms.Label()
        Me.txtRNOME = New DevExpress.XtraEditors.TextEdit()
        Me.lblRCFRS = New System.Windows.Forms.Label()
        Me.txtRCFRS = New DevExpress.XtraEditors.TextEdit()
        Me.chkRCASIPARTICOLARI = New DevExpress.XtraEditors.CheckEdit()
        Me.lblINTCF = New System.Windows.Forms.Label()
        Me.txtINTCF = New DevExpress.XtraEditors.TextEdit()
        Me.lblCODICEATTIVITA = New System.Windows.Forms.Label()
        Me.txtCODICEATTIVITA = New DevExpress.XtraEditors.TextEdit()
        Me.lblCODICESEDE = New System.Windows.Forms.Label()
        Me.txtCODICESEDE = New DevExpress.XtraEditors.TextEdit()
        Me.lblCFSOSTSUBENTR = New System.Windows.Forms.Label()
        Me.txtCFSOSTSUBENTR = New DevExpress.XtraEditors.TextEdit()
        CType(Me.GridControlAziende, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewAziende, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControlAzienda, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControlAzienda.SuspendLayout()
        Me.SuspendLayout()
        Me.GridControlAziende.Location = New System.Drawing.Point(12, 12)
        Me.GridControlAziende.MainView = Me.GridViewAziende
        Me.GridControlAziende.Name = "GridControlAziende"
        Me.GridControlAziende.Size = New System.Drawing.Size(736, 170)
        Me.GridControlAziende.TabIndex = 0
        Me.GridControlAziende.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewAziende})
        Me.GridViewAziende.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCodiceAZ, Me.colCF, Me.colRS, Me.colCOGNOME, Me.colNOME})
        Me.GridViewAziende.GridControl = Me.GridControlAziende
        Me.GridViewAziende.Name = "GridViewAziende"
        Me.GridViewAziende.OptionsBehavior.Editable = False
        Me.colCodiceAZ.Caption = "Codice"
        Me.colCodiceAZ.FieldName = "CodiceAZ"
        Me.colCodiceAZ.Name = "colCodiceAZ"
        Me.colCodiceAZ.Visible = True
        Me.colCodiceAZ.VisibleIndex = 0
        Me.colCodiceAZ.Width = 130
        Me.colCF.Caption = "Codice fiscale"
        Me.colCF.FieldName = "CF"
        Me.colCF.Name = "colCF"
        Me.colCF.Visible = True
        Me.colCF.VisibleIndex = 1
        Me.colCF.Width = 130
        Me.colRS.Caption = "Ragione sociale"
        Me.colRS.FieldName = "RS"
        Me.colRS.Name = "colRS"
        Me.colRS.Visible = True
        Me.colRS.VisibleIndex = 2
        Me.colRS.Width = 200
        Me.colCOGNOME.Caption = "Cognome"
        Me.colCOGNOME.FieldName = "COGNOME"
        Me.colCOGNOME.Name = "colCOGNOME"
        Me.colCOGNOME.Visible = True
        Me.colCOGNOME.VisibleIndex = 3
        Me.colCOGNOME.Width = 130
        Me.colNOME.Caption = "Nome"
        Me.colNOME.FieldName = "NOME"
        Me.colNOME.Name = "colNOME"
        Me.colNOME.Visible = True
        Me.colNOME.VisibleIndex = 4
        Me.colNOME.Width = 130
        Me.cmdNuova.Location = New System.Drawing.Point(12, 188)
        Me.cmdNuova.Name = "cmdNuova"
        Me.cmdNuova.Size = New System.Drawing.Size(87, 23)
        Me.cmdNuova.TabIndex = 1
        Me.cmdNuova.Text = "Nuova"
        Me.cmdModifica.Location = New System.Drawing.Point(105, 188)
        Me.cmdModifica.Name = "cmdModifica"
        Me.cmdModifica.Size = New System.Drawing.Size(87, 23)
        Me.cmdModifica.TabIndex = 2
        Me.cmdModifica.Text = "Modifica"
        Me.cmdSalva.Location = New System.Drawing.Point(198, 188)
        Me.cmdSalva.Name = "cmdSalva"
        Me.cmdSalva.Size = New System.Drawing.Size(87, 23)
        Me.cmdSalva.TabIndex = 3
        Me.cmdSalva.Text = "Salva"
        Me.cmdScegli.Location = New System.Drawing.Point(661, 188)
        Me.cmdScegli.Name = "cmdScegli"
        Me.cmdScegli.Size = New System.Drawing.Size(87, 23)
        Me.cmdScegli.TabIndex = 4
        Me.cmdScegli.Text = "Scegli"
        Me.GroupControlAzienda.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblCodiceAZ, Me.txtCodiceAZ, Me.lblCF, Me.txtCF, Me.chkPersona, Me.lblCOGNOME, Me.txtCOGNOME, Me.lblNOME, Me.txtNOME, Me.lblRS, Me.txtRS, Me.lblTEL_FAX, Me.txtTEL_FAX, Me.lblEMAIL, Me.txtEMAIL, Me.lblCOMUNE, Me.txtCOMUNE, Me.lblPR, Me.txtPR, Me.lblCAP, Me.txtCAP, Me.lblINDIRIZZO, Me.txtINDIRIZZO, Me.lblRCF, Me.txtRCF, Me.lblRCODICECARICA, Me.txtRCODICECARICA, Me.lblRCOGNOME, Me.txtRCOGNOME, Me.lblRNOME, Me.txtRNOME, Me.lblRCFRS, Me.txtRCFRS, Me.chkRCASIPARTICOLARI, Me.lblINTCF, Me.txtINTCF, Me.lblCODICEATTIVITA, Me.txtCODICEATTIVITA, Me.lblCODICESEDE, Me.txtCODICESEDE, Me.lblCFSOSTSUBENTR, Me.txtCFSOSTSUBENTR})
        Me.GroupControlAzienda.Location = New System.Drawing.Point(12, 220)
        Me.GroupControlAzienda.Name = "GroupControlAzienda"
        Me.GroupControlAzienda.Size = New System.Drawing.Size(736, 352)
        Me.GroupControlAzienda.TabIndex = 5
        Me.GroupControlAzienda.Text = "Dati azienda"
        Me.lblCodiceAZ.AutoSize = True
        Me.lblCodiceAZ.Location = New System.Drawing.Point(10, 33)
        Me.lblCodiceAZ.Name = "lblCodiceAZ"
        Me.lblCodiceAZ.Text = "Codice azienda"
        Me.txtCodiceAZ.Location = New System.Drawing.Point(150, 30)
        Me.txtCodiceAZ.Name = "txtCodiceAZ"
        Me.txtCodiceAZ.Size = New System.Drawing.Size(200, 20)
        Me.txtCodiceAZ.TabIndex = 0
        Me.lblCF.AutoSize = True
        Me.lblCF.Location = New System.Drawing.Point(10, 59)
        Me.lblCF.Name = "lblCF"
        Me.lblCF.Text = "Codice fiscale"
        Me.txtCF.Location = New System.Drawing.Point(150, 56)
        Me.txtCF.Name = "txtCF"
        Me.txtCF.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCF.Properties.MaxLength = 16
        Me.txtCF.Size = New System.Drawing.Size(200, 20)
        Me.txtCF.TabIndex = 1
        Me.chkPersona.Location = New System.Drawing.Point(150, 82)
        Me.chkPersona.Name = "chkPersona"
        Me.chkPersona.Properties.Caption = "Persona fisica"
        Me.chkPersona.Size = New System.Drawing.Size(200, 20)
        Me.chkPersona.TabIndex = 2
        Me.lblCOGNOME.AutoSize = True
        Me.lblCOGNOME.Location = New System.Drawing.Point(10, 111)
        Me.lblCOGNOME.Name = "lblCOGNOME"
        Me.lblCOGNOME.Text = "Cognome"
        Me.txtCOGNOME.Location = New System.Drawing.Point(150, 108)
        Me.txtCOGNOME.Name = "txtCOGNOME"
        Me.txtCOGNOME.Size = New System.Drawing.Size(200, 20)
        Me.txtCOGNOME.TabIndex = 3
        Me.lblNOME.AutoSize = True
        Me.lblNOME.Location = New System.Drawing.Point(10, 137)
        Me.lblNOME.Name = "lblNOME"
        Me.lblNOME.Text = "Nome"
        Me.txtNOME.Location = New System.Drawing.Point(150, 134)
        Me.txtNOME.Name = "txtNOME"
        Me.txtNOME.Size = New System.Drawing.Size(200, 20)
        Me.txtNOME.TabIndex = 4
        Me.lblRS.AutoSize = True
        Me.lblRS.Location = New System.Drawing.Point(10, 163)
        Me.lblRS.Name = "lblRS"
        Me.lblRS.Text = "Ragione sociale"
        Me.txtRS.Location = New System.Drawing.Point(150, 160)
        Me.txtRS.Name = "txtRS"
        Me.txtRS.Size = New System.Drawing.Size(200, 20)
        Me.txtRS.TabIndex = 5
        Me.lblTEL_FAX.AutoSize = True
        Me.lblTEL_FAX.Location = New System.Drawing.Point(10, 189)
        Me.lblTEL_FAX.Name = "lblTEL_FAX"
        Me.lblTEL_FAX.Text = "Telefono/fax"
        Me.txtTEL_FAX.Location = New System.Drawing.Point(150, 186)
        Me.txtTEL_FAX.Name = "txtTEL_FAX"
        Me.txtTEL_FAX.Size = New System.Drawing.Size(200, 20)
        Me.txtTEL_FAX.TabIndex = 6
        Me.lblEMAIL.AutoSize = True
        Me.lblEMAIL.Location = New System.Drawing.Point(10, 215)
        Me.lblEMAIL.Name = "lblEMAIL"
        Me.lblEMAIL.Text = "E-mail"
        Me.txtEMAIL.Location = New System.Drawing.Point(150, 212)
        Me.txtEMAIL.Name = "txtEMAIL"
        Me.txtEMAIL.Size = New System.Drawing.Size(200, 20)
        Me.txtEMAIL.TabIndex = 7
        Me.lblCOMUNE.AutoSize = True
        Me.lblCOMUNE.Location = New System.Drawing.Point(10, 241)
        Me.lblCOMUNE.Name = "lblCOMUNE"
        Me.lblCOMUNE.Text = "Comune"
        Me.txtCOMUNE.Location = New System.Drawing.Point(150, 238)
        Me.txtCOMUNE.Name = "txtCOMUNE"
        Me.txtCOMUNE.Size = New System.Drawing.Size(200, 20)
        Me.txtCOMUNE.TabIndex = 8
        Me.lblPR.AutoSize = True
        Me.lblPR.Location = New System.Drawing.Point(10, 267)
        Me.lblPR.Name = "lblPR"
        Me.lblPR.Text = "Provincia"
        Me.txtPR.Location = New System.Drawing.Point(150, 264)
        Me.txtPR.Name = "txtPR"
        Me.txtPR.Size = New System.Drawing.Size(200, 20)
        Me.txtPR.TabIndex = 9
        Me.lblCAP.AutoSize = True
        Me.lblCAP.Location = New System.Drawing.Point(10, 293)
        Me.lblCAP.Name = "lblCAP"
        Me.lblCAP.Text = "CAP"
        Me.txtCAP.Location = New System.Drawing.Point(150, 290)
        Me.txtCAP.Name = "txtCAP"
        Me.txtCAP.Size = New System.Drawing.Size(200, 20)
        Me.txtCAP.TabIndex = 10
        Me.lblINDIRIZZO.AutoSize = True
        Me.lblINDIRIZZO.Location = New System.Drawing.Point(10, 319)
        Me.lblINDIRIZZO.Name = "lblINDIRIZZO"
        Me.lblINDIRIZZO.Text = "Indirizzo"
        Me.txtINDIRIZZO.Location = New System.Drawing.Point(150, 316)
        Me.txtINDIRIZZO.Name = "txtINDIRIZZO"
        Me.txtINDIRIZZO.Size = New System.Drawing.Size(200, 20)
        Me.txtINDIRIZZO.TabIndex = 11
        Me.lblRCF.AutoSize = True
        Me.lblRCF.Location = New System.Drawing.Point(378, 33)
        Me.lblRCF.Name = "lblRCF"
        Me.lblRCF.Text = "C.F. rappresentante"
        Me.txtRCF.Location = New System.Drawing.Point(518, 30)
        Me.txtRCF.Name = "txtRCF"
        Me.txtRCF.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtRCF.Properties.MaxLength = 16
        Me.txtRCF.Size = New System.Drawing.Size(200, 20)
        Me.txtRCF.TabIndex = 12
        Me.lblRCODICECARICA.AutoSize = True
        Me.lblRCODICECARICA.Location = New System.Drawing.Point(378, 59)
        Me.lblRCODICECARICA.Name = "lblRCODICECARICA"
        Me.lblRCODICECARICA.Text = "Codice carica"
        Me.txtRCODICECARICA.Location = New System.Drawing.Point(518, 56)
        Me.txtRCODICECARICA.Name = "txtRCODICECARICA"
        Me.txtRCODICECARICA.Size = New System.Drawing.Size(200, 20)
        Me.txtRCODICECARICA.TabIndex = 13
        Me.lblRCOGNOME.AutoSize = True
        Me.lblRCOGNOME.Location = New System.Drawing.Point(378, 85)
        Me.lblRCOGNOME.Name = "lblRCOGNOME"
        Me.lblRCOGNOME.Text = "Cognome rappresentante"
        Me.txtRCOGNOME.Location = New System.Drawing.Point(518, 82)
        Me.txtRCOGNOME.Name = "txtRCOGNOME"
        Me.txtRCOGNOME.Size = New System.Drawing.Size(200, 20)
        Me.txtRCOGNOME.TabIndex = 14
        Me.lblRNOME.AutoSize = True
        Me.lblRNOME.Location = New System.Drawing.Point(378, 111)
        Me.lblRNOME.Name = "lblRNOME"
        Me.lblRNOME.Text = "Nome rappresentante"
        Me.txtRNOME.Location = New System.Drawing.Point(518, 108)
        Me.txtRNOME.Name = "txtRNOME"
        Me.txtRNOME.Size = New System.Drawing.Size(200, 20)
        Me.txtRNOME.TabIndex = 15
        Me.lblRCFRS.AutoSize = True
        Me.lblRCFRS.Location = New System.Drawing.Point(378, 137)
        Me.lblRCFRS.Name = "lblRCFRS"
        Me.lblRCFRS.Text = "C.F. società dichiarante"
        Me.txtRCFRS.Location = New System.Drawing.Point(518, 134)
        Me.txtRCFRS.Name = "txtRCFRS"
        Me.txtRCFRS.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtRCFRS.Properties.MaxLength = 16
        Me.txtRCFRS.Size = New System.Drawing.Size(200, 20)
        Me.txtRCFRS.TabIndex = 16
        Me.chkRCASIPARTICOLARI.Location = New System.Drawing.Point(518, 160)
        Me.chkRCASIPARTICOLARI.Name = "chkRCASIPARTICOLARI"
        Me.chkRCASIPARTICOLARI.Properties.Caption = "Casi particolari"
        Me.chkRCASIPARTICOLARI.Size = New System.Drawing.Size(200, 20)
        Me.chkRCASIPARTICOLARI.TabIndex = 17
        Me.lblINTCF.AutoSize = True
        Me.lblINTCF.Location = New System.Drawing.Point(378, 189)
        Me.lblINTCF.Name = "lblINTCF"
        Me.lblINTCF.Text = "C.F. intermediario"
        Me.txtINTCF.Location = New System.Drawing.Point(518, 186)
        Me.txtINTCF.Name = "txtINTCF"
        Me.txtINTCF.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtINTCF.Properties.MaxLength = 16
        Me.txtINTCF.Size = New System.Drawing.Size(200, 20)
        Me.txtINTCF.TabIndex = 18
        Me.lblCODICEATTIVITA.AutoSize = True
        Me.lblCODICEATTIVITA.Location = New System.Drawing.Point(378, 215)
        Me.lblCODICEATTIVITA.Name = "lblCODICEATTIVITA"
        Me.lblCODICEATTIVITA.Text = "Codice attività"
        Me.txtCODICEATTIVITA.Location = New System.Drawing.Point(518, 212)
        Me.txtCODICEATTIVITA.Name = "txtCODICEATTIVITA"
        Me.txtCODICEATTIVITA.Size = New System.Drawing.Size(200, 20)
        Me.txtCODICEATTIVITA.TabIndex = 19
        Me.lblCODICESEDE.AutoSize = True
        Me.lblCODICESEDE.Location = New System.Drawing.Point(378, 241)
        Me.lblCODICESEDE.Name = "lblCODICESEDE"
        Me.lblCODICESEDE.Text = "Codice sede"
        Me.txtCODICESEDE.Location = New System.Drawing.Point(518, 238)
        Me.txtCODICESEDE.Name = "txtCODICESEDE"
        Me.txtCODICESEDE.Size = New System.Drawing.Size(200, 20)
        Me.txtCODICESEDE.TabIndex = 20
        Me.lblCFSOSTSUBENTR.AutoSize = True
        Me.lblCFSOSTSUBENTR.Location = New System.Drawing.Point(378, 267)
        Me.lblCFSOSTSUBENTR.Name = "lblCFSOSTSUBENTR"
        Me.lblCFSOSTSUBENTR.Text = "C.F. sostituto subentrato"
        Me.txtCFSOSTSUBENTR.Location = New System.Drawing.Point(518, 264)
        Me.txtCFSOSTSUBENTR.Name = "txtCFSOSTSUBENTR"
        Me.txtCFSOSTSUBENTR.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCFSOSTSUBENTR.Properties.MaxLength = 16
        Me.txtCFSOSTSUBENTR.Size = New System.Drawing.Size(200, 20)
        Me.txtCFSOSTSUBENTR.TabIndex = 21
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(760, 584)
        Me.Controls.Add(Me.GroupControlAzienda)
        Me.Controls.Add(Me.cmdScegli)
        Me.Controls.Add(Me.cmdSalva)
        Me.Controls.Add(Me.cmdModifica)
        Me.Controls.Add(Me.cmdNuova)
        Me.Controls.Add(Me.GridControlAziende)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.Image = My.Resources.Resources.CU2026
        Me.MaximizeBox = False
        Me.Name = "frmInputAzienda"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Scelta azienda"
        CType(Me.GridControlAziende, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewAziende, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControlAzienda, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControlAzienda.ResumeLayout(False)
        Me.GroupControlAzienda.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GridControlAziende As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewAziende As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colCodiceAZ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCF As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCOGNOME As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNOME As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cmdNuova As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdModifica As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdSalva As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdScegli As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControlAzienda As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblCodiceAZ As System.Windows.Forms.Label
    Friend WithEvents txtCodiceAZ As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblCF As System.Windows.Forms.Label
    Friend WithEvents txtCF As DevExpress.XtraEditors.TextEdit
    Friend WithEvents chkPersona As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lblCOGNOME As System.Windows.Forms.Label
    Friend WithEvents txtCOGNOME As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblNOME As System.Windows.Forms.Label
    Friend WithEvents txtNOME As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblRS As System.Windows.Forms.Label
    Friend WithEvents txtRS As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblTEL_FAX As System.Windows.Forms.Label
    Friend WithEvents txtTEL_FAX As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblEMAIL As System.Windows.Forms.Label
    Friend WithEvents txtEMAIL As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblCOMUNE As System.Windows.Forms.Label
    Friend WithEvents txtCOMUNE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblPR As System.Windows.Forms.Label
    Friend WithEvents txtPR As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblCAP As System.Windows.Forms.Label
    Friend WithEvents txtCAP As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblINDIRIZZO As System.Windows.Forms.Label
    Friend WithEvents txtINDIRIZZO As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblRCF As System.Windows.Forms.Label
    Friend WithEvents txtRCF As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblRCODICECARICA As System.Windows.Forms.Label
    Friend WithEvents txtRCODICECARICA As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblRCOGNOME As System.Windows.Forms.Label
    Friend WithEvents txtRCOGNOME As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblRNOME As System.Windows.Forms.Label
    Friend WithEvents txtRNOME As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblRCFRS As System.Windows.Forms.Label
    Friend WithEvents txtRCFRS As DevExpress.XtraEditors.TextEdit
    Friend WithEvents chkRCASIPARTICOLARI As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lblINTCF As System.Windows.Forms.Label
    Friend WithEvents txtINTCF As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblCODICEATTIVITA As System.Windows.Forms.Label
    Friend WithEvents txtCODICEATTIVITA As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblCODICESEDE As System.Windows.Forms.Label
    Friend WithEvents txtCODICESEDE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblCFSOSTSUBENTR As System.Windows.Forms.Label
    Friend WithEvents txtCFSOSTSUBENTR As DevExpress.XtraEditors.TextEdit
End Class
