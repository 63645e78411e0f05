<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRicercaCU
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GridControlRicerca = New DevExpress.XtraGrid.GridControl()
        Me.GridViewRicerca = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDATACREAZIONEMOD = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCF = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCOGNOME = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNOME = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PanelPulsanti = New System.Windows.Forms.Panel()
        Me.cmdRichiama = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdAnnulla = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.GridControlRicerca, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewRicerca, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelPulsanti.SuspendLayout()
        Me.SuspendLayout()
        '
        'GridControlRicerca
        '
        Me.GridControlRicerca.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControlRicerca.Location = New System.Drawing.Point(0, 0)
        Me.GridControlRicerca.MainView = Me.GridViewRicerca
        Me.GridControlRicerca.Name = "GridControlRicerca"
        Me.GridControlRicerca.Size = New System.Drawing.Size(684, 372)
        Me.GridControlRicerca.TabIndex = 0
        Me.GridControlRicerca.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewRicerca})
        '
        'GridViewRicerca
        '
        Me.GridViewRicerca.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colID, Me.colDATACREAZIONEMOD, Me.colCF, Me.colCOGNOME, Me.colNOME})
        Me.GridViewRicerca.GridControl = Me.GridControlRicerca
        Me.GridViewRicerca.Name = "GridViewRicerca"
        Me.GridViewRicerca.OptionsBehavior.Editable = False
        Me.GridViewRicerca.OptionsFind.AlwaysVisible = True
        '
        'colID
        '
        Me.colID.Caption = "Modello"
        Me.colID.FieldName = "ID"
        Me.colID.Name = "colID"
        Me.colID.Visible = True
        Me.colID.VisibleIndex = 0
        Me.colID.Width = 60
        '
        'colDATACREAZIONEMOD
        '
        Me.colDATACREAZIONEMOD.Caption = "Data modello"
        Me.colDATACREAZIONEMOD.FieldName = "DATACREAZIONEMOD"
        Me.colDATACREAZIONEMOD.Name = "colDATACREAZIONEMOD"
        Me.colDATACREAZIONEMOD.Visible = True
        Me.colDATACREAZIONEMOD.VisibleIndex = 1
        Me.colDATACREAZIONEMOD.Width = 90
        '
        'colCF
        '
        Me.colCF.Caption = "Codice fiscale"
        Me.colCF.FieldName = "CF"
        Me.colCF.Name = "colCF"
        Me.colCF.Visible = True
        Me.colCF.VisibleIndex = 2
        Me.colCF.Width = 130
        '
        'colCOGNOME
        '
        Me.colCOGNOME.Caption = "Cognome/Denominazione"
        Me.colCOGNOME.FieldName = "COGNOME"
        Me.colCOGNOME.Name = "colCOGNOME"
        Me.colCOGNOME.Visible = True
        Me.colCOGNOME.VisibleIndex = 3
        Me.colCOGNOME.Width = 220
        '
        'colNOME
        '
        Me.colNOME.Caption = "Nome"
        Me.colNOME.FieldName = "NOME"
        Me.colNOME.Name = "colNOME"
        Me.colNOME.Visible = True
        Me.colNOME.VisibleIndex = 4
        Me.colNOME.Width = 150
        '
        'PanelPulsanti
        '
        Me.PanelPulsanti.Controls.Add(Me.cmdRichiama)
        Me.PanelPulsanti.Controls.Add(Me.cmdAnnulla)
        Me.PanelPulsanti.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelPulsanti.Location = New System.Drawing.Point(0, 372)
        Me.PanelPulsanti.Name = "PanelPulsanti"
        Me.PanelPulsanti.Size = New System.Drawing.Size(684, 40)
        Me.PanelPulsanti.TabIndex = 1
        '
        'cmdRichiama
        '
        Me.cmdRichiama.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdRichiama.Location = New System.Drawing.Point(486, 8)
        Me.cmdRichiama.Name = "cmdRichiama"
        Me.cmdRichiama.Size = New System.Drawing.Size(90, 24)
        Me.cmdRichiama.TabIndex = 0
        Me.cmdRichiama.Text = "Richiama"
        '
        'cmdAnnulla
        '
        Me.cmdAnnulla.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdAnnulla.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdAnnulla.Location = New System.Drawing.Point(582, 8)
        Me.cmdAnnulla.Name = "cmdAnnulla"
        Me.cmdAnnulla.Size = New System.Drawing.Size(90, 24)
        Me.cmdAnnulla.TabIndex = 1
        Me.cmdAnnulla.Text = "Annulla"
        '
        'frmRicercaCU
        '
        Me.AcceptButton = Me.cmdRichiama
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdAnnulla
        Me.ClientSize = New System.Drawing.Size(684, 412)
        Me.Controls.Add(Me.GridControlRicerca)
        Me.Controls.Add(Me.PanelPulsanti)
        Me.IconOptions.Image = My.Resources.Resources.CU2026
        Me.MinimizeBox = False
        Me.Name = "frmRicercaCU"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Richiama certificazione da modificare/annullare"
        CType(Me.GridControlRicerca, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewRicerca, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelPulsanti.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GridControlRicerca As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewRicerca As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDATACREAZIONEMOD As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCF As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCOGNOME As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNOME As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PanelPulsanti As System.Windows.Forms.Panel
    Friend WithEvents cmdRichiama As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdAnnulla As DevExpress.XtraEditors.SimpleButton
End Class
