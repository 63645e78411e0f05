<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInvioTelematico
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
        Me.GridControlModelli = New DevExpress.XtraGrid.GridControl()
        Me.GridViewModelli = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDATACREAZIONEMOD = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTIPOINVIO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNH = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNL = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colINVIATO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PanelPulsanti = New System.Windows.Forms.Panel()
        Me.cmdCreaFile = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdChiudi = New DevExpress.XtraEditors.SimpleButton()
        Me.FolderBrowserDialogCartella = New System.Windows.Forms.FolderBrowserDialog()
        CType(Me.GridControlModelli, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewModelli, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelPulsanti.SuspendLayout()
        Me.SuspendLayout()
        '
        'GridControlModelli
        '
        Me.GridControlModelli.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControlModelli.Location = New System.Drawing.Point(0, 0)
        Me.GridControlModelli.MainView = Me.GridViewModelli
        Me.GridControlModelli.Name = "GridControlModelli"
        Me.GridControlModelli.Size = New System.Drawing.Size(584, 322)
        Me.GridControlModelli.TabIndex = 0
        Me.GridControlModelli.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewModelli})
        '
        'GridViewModelli
        '
        Me.GridViewModelli.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colID, Me.colDATACREAZIONEMOD, Me.colTIPOINVIO, Me.colNG, Me.colNH, Me.colNL, Me.colINVIATO})
        Me.GridViewModelli.GridControl = Me.GridControlModelli
        Me.GridViewModelli.Name = "GridViewModelli"
        Me.GridViewModelli.OptionsBehavior.Editable = False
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
        'colTIPOINVIO
        '
        Me.colTIPOINVIO.Caption = "Tipo invio"
        Me.colTIPOINVIO.FieldName = "TIPOINVIO"
        Me.colTIPOINVIO.Name = "colTIPOINVIO"
        Me.colTIPOINVIO.Visible = True
        Me.colTIPOINVIO.VisibleIndex = 2
        Me.colTIPOINVIO.Width = 70
        '
        'colNG
        '
        Me.colNG.Caption = "Moduli G"
        Me.colNG.FieldName = "NG"
        Me.colNG.Name = "colNG"
        Me.colNG.Visible = True
        Me.colNG.VisibleIndex = 3
        Me.colNG.Width = 70
        '
        'colNH
        '
        Me.colNH.Caption = "Moduli H"
        Me.colNH.FieldName = "NH"
        Me.colNH.Name = "colNH"
        Me.colNH.Visible = True
        Me.colNH.VisibleIndex = 4
        Me.colNH.Width = 70
        '
        'colNL
        '
        Me.colNL.Caption = "Moduli L"
        Me.colNL.FieldName = "NL"
        Me.colNL.Name = "colNL"
        Me.colNL.Visible = True
        Me.colNL.VisibleIndex = 5
        Me.colNL.Width = 70
        '
        'colINVIATO
        '
        Me.colINVIATO.Caption = "Inviato"
        Me.colINVIATO.FieldName = "INVIATO"
        Me.colINVIATO.Name = "colINVIATO"
        Me.colINVIATO.Visible = True
        Me.colINVIATO.VisibleIndex = 6
        Me.colINVIATO.Width = 60
        '
        'PanelPulsanti
        '
        Me.PanelPulsanti.Controls.Add(Me.cmdCreaFile)
        Me.PanelPulsanti.Controls.Add(Me.cmdChiudi)
        Me.PanelPulsanti.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelPulsanti.Location = New System.Drawing.Point(0, 322)
        Me.PanelPulsanti.Name = "PanelPulsanti"
        Me.PanelPulsanti.Size = New System.Drawing.Size(584, 40)
        Me.PanelPulsanti.TabIndex = 1
        '
        'cmdCreaFile
        '
        Me.cmdCreaFile.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdCreaFile.Location = New System.Drawing.Point(386, 8)
        Me.cmdCreaFile.Name = "cmdCreaFile"
        Me.cmdCreaFile.Size = New System.Drawing.Size(90, 24)
        Me.cmdCreaFile.TabIndex = 0
        Me.cmdCreaFile.Text = "Crea file"
        '
        'cmdChiudi
        '
        Me.cmdChiudi.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdChiudi.Location = New System.Drawing.Point(482, 8)
        Me.cmdChiudi.Name = "cmdChiudi"
        Me.cmdChiudi.Size = New System.Drawing.Size(90, 24)
        Me.cmdChiudi.TabIndex = 1
        Me.cmdChiudi.Text = "Chiudi"
        '
        'FolderBrowserDialogCartella
        '
        Me.FolderBrowserDialogCartella.Description = "Cartella in cui creare il file telematico"
        '
        'frmInvioTelematico
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(584, 362)
        Me.Controls.Add(Me.GridControlModelli)
        Me.Controls.Add(Me.PanelPulsanti)
        Me.IconOptions.Image = My.Resources.Resources.CU2026
        Me.Name = "frmInvioTelematico"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Creazione file telematico"
        CType(Me.GridControlModelli, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewModelli, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelPulsanti.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GridControlModelli As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewModelli As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDATACREAZIONEMOD As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTIPOINVIO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNH As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNL As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colINVIATO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PanelPulsanti As System.Windows.Forms.Panel
    Friend WithEvents cmdCreaFile As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdChiudi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents FolderBrowserDialogCartella As System.Windows.Forms.FolderBrowserDialog
End Class
