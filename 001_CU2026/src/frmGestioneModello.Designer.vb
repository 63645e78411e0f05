<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGestioneModello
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
        Me.GridControlModelli = New DevExpress.XtraGrid.GridControl()
        Me.GridViewModelli = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDATACREAZIONEMOD = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTIPOINVIO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEVENTIECCEZIONALI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colINVIATO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cmdApri = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControlNuovo = New DevExpress.XtraEditors.GroupControl()
        Me.optTIPOINVIO_0 = New System.Windows.Forms.RadioButton()
        Me.optTIPOINVIO_1 = New System.Windows.Forms.RadioButton()
        Me.optTIPOINVIO_2 = New System.Windows.Forms.RadioButton()
        Me.lblEVENTIECCEZIONALI = New System.Windows.Forms.Label()
        Me.txtEVENTIECCEZIONALI = New DevExpress.XtraEditors.TextEdit()
        Me.cmdNuovo = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.GridControlModelli, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewModelli, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControlNuovo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControlNuovo.SuspendLayout()
        Me.SuspendLayout()
        Me.GridControlModelli.Location = New System.Drawing.Point(12, 12)
        Me.GridControlModelli.MainView = Me.GridViewModelli
        Me.GridControlModelli.Name = "GridControlModelli"
        Me.GridControlModelli.Size = New System.Drawing.Size(600, 260)
        Me.GridControlModelli.TabIndex = 0
        Me.GridControlModelli.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewModelli})
        Me.GridViewModelli.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colID, Me.colDATACREAZIONEMOD, Me.colTIPOINVIO, Me.colEVENTIECCEZIONALI, Me.colINVIATO})
        Me.GridViewModelli.GridControl = Me.GridControlModelli
        Me.GridViewModelli.Name = "GridViewModelli"
        Me.GridViewModelli.OptionsBehavior.Editable = False
        Me.colID.Caption = "Numero"
        Me.colID.FieldName = "ID"
        Me.colID.Name = "colID"
        Me.colID.Visible = True
        Me.colID.VisibleIndex = 0
        Me.colID.Width = 60
        Me.colDATACREAZIONEMOD.Caption = "Data creazione"
        Me.colDATACREAZIONEMOD.FieldName = "DATACREAZIONEMOD"
        Me.colDATACREAZIONEMOD.Name = "colDATACREAZIONEMOD"
        Me.colDATACREAZIONEMOD.Visible = True
        Me.colDATACREAZIONEMOD.VisibleIndex = 1
        Me.colDATACREAZIONEMOD.Width = 100
        Me.colTIPOINVIO.Caption = "Tipo invio"
        Me.colTIPOINVIO.FieldName = "TIPOINVIO"
        Me.colTIPOINVIO.Name = "colTIPOINVIO"
        Me.colTIPOINVIO.Visible = True
        Me.colTIPOINVIO.VisibleIndex = 2
        Me.colTIPOINVIO.Width = 120
        Me.colEVENTIECCEZIONALI.Caption = "Eventi eccezionali"
        Me.colEVENTIECCEZIONALI.FieldName = "EVENTIECCEZIONALI"
        Me.colEVENTIECCEZIONALI.Name = "colEVENTIECCEZIONALI"
        Me.colEVENTIECCEZIONALI.Visible = True
        Me.colEVENTIECCEZIONALI.VisibleIndex = 3
        Me.colEVENTIECCEZIONALI.Width = 120
        Me.colINVIATO.Caption = "Inviato"
        Me.colINVIATO.FieldName = "INVIATO"
        Me.colINVIATO.Name = "colINVIATO"
        Me.colINVIATO.Visible = True
        Me.colINVIATO.VisibleIndex = 4
        Me.colINVIATO.Width = 60
        Me.cmdApri.Location = New System.Drawing.Point(12, 278)
        Me.cmdApri.Name = "cmdApri"
        Me.cmdApri.Size = New System.Drawing.Size(87, 23)
        Me.cmdApri.TabIndex = 1
        Me.cmdApri.Text = "Apri"
        Me.GroupControlNuovo.Controls.AddRange(New System.Windows.Forms.Control() {Me.optTIPOINVIO_0, Me.optTIPOINVIO_1, Me.optTIPOINVIO_2, Me.lblEVENTIECCEZIONALI, Me.txtEVENTIECCEZIONALI, Me.cmdNuovo})
        Me.GroupControlNuovo.Location = New System.Drawing.Point(12, 312)
        Me.GroupControlNuovo.Name = "GroupControlNuovo"
        Me.GroupControlNuovo.Size = New System.Drawing.Size(600, 104)
        Me.GroupControlNuovo.TabIndex = 2
        Me.GroupControlNuovo.Text = "Nuovo modello"
        Me.optTIPOINVIO_0.AutoSize = True
        Me.optTIPOINVIO_0.Checked = True
        Me.optTIPOINVIO_0.Location = New System.Drawing.Point(15, 28)
        Me.optTIPOINVIO_0.Name = "optTIPOINVIO_0"
        Me.optTIPOINVIO_0.TabIndex = 0
        Me.optTIPOINVIO_0.TabStop = True
        Me.optTIPOINVIO_0.Text = "Ordinarie"
        Me.optTIPOINVIO_1.AutoSize = True
        Me.optTIPOINVIO_1.Location = New System.Drawing.Point(15, 51)
        Me.optTIPOINVIO_1.Name = "optTIPOINVIO_1"
        Me.optTIPOINVIO_1.TabIndex = 1
        Me.optTIPOINVIO_1.Text = "Sostitutive"
        Me.optTIPOINVIO_2.AutoSize = True
        Me.optTIPOINVIO_2.Location = New System.Drawing.Point(15, 74)
        Me.optTIPOINVIO_2.Name = "optTIPOINVIO_2"
        Me.optTIPOINVIO_2.TabIndex = 2
        Me.optTIPOINVIO_2.Text = "Annullamento"
        Me.lblEVENTIECCEZIONALI.AutoSize = True
        Me.lblEVENTIECCEZIONALI.Location = New System.Drawing.Point(200, 31)
        Me.lblEVENTIECCEZIONALI.Name = "lblEVENTIECCEZIONALI"
        Me.lblEVENTIECCEZIONALI.Text = "Eventi eccezionali"
        Me.txtEVENTIECCEZIONALI.Location = New System.Drawing.Point(310, 28)
        Me.txtEVENTIECCEZIONALI.Name = "txtEVENTIECCEZIONALI"
        Me.txtEVENTIECCEZIONALI.Properties.MaxLength = 2
        Me.txtEVENTIECCEZIONALI.Size = New System.Drawing.Size(40, 20)
        Me.txtEVENTIECCEZIONALI.TabIndex = 3
        Me.cmdNuovo.Location = New System.Drawing.Point(498, 70)
        Me.cmdNuovo.Name = "cmdNuovo"
        Me.cmdNuovo.Size = New System.Drawing.Size(87, 23)
        Me.cmdNuovo.TabIndex = 4
        Me.cmdNuovo.Text = "Crea"
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(624, 428)
        Me.Controls.Add(Me.GroupControlNuovo)
        Me.Controls.Add(Me.cmdApri)
        Me.Controls.Add(Me.GridControlModelli)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.Image = My.Resources.Resources.CU2026
        Me.MaximizeBox = False
        Me.Name = "frmGestioneModello"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Gestione modelli"
        CType(Me.GridControlModelli, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewModelli, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControlNuovo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControlNuovo.ResumeLayout(False)
        Me.GroupControlNuovo.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GridControlModelli As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewModelli As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDATACREAZIONEMOD As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTIPOINVIO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEVENTIECCEZIONALI As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colINVIATO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cmdApri As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControlNuovo As DevExpress.XtraEditors.GroupControl
    Friend WithEvents optTIPOINVIO_0 As System.Windows.Forms.RadioButton
    Friend WithEvents optTIPOINVIO_1 As System.Windows.Forms.RadioButton
    Friend WithEvents optTIPOINVIO_2 As System.Windows.Forms.RadioButton
    Friend WithEvents lblEVENTIECCEZIONALI As System.Windows.Forms.Label
    Friend WithEvents txtEVENTIECCEZIONALI As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cmdNuovo As DevExpress.XtraEditors.SimpleButton
End Class
