<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImportaCSV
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
        Me.lblFile = New System.Windows.Forms.Label()
        Me.txtFile = New DevExpress.XtraEditors.TextEdit()
        Me.cmdSfoglia = New DevExpress.XtraEditors.SimpleButton()
        Me.grpSeparatore = New DevExpress.XtraEditors.GroupControl()
        Me.optVirgola = New System.Windows.Forms.RadioButton()
        Me.optPunto = New System.Windows.Forms.RadioButton()
        Me.chkTipo = New DevExpress.XtraEditors.CheckEdit()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.OpenFileDialogCSV = New System.Windows.Forms.OpenFileDialog()
        Me.grpSeparatore.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblFile
        '
        Me.lblFile.AutoSize = True
        Me.lblFile.Location = New System.Drawing.Point(12, 15)
        Me.lblFile.Name = "lblFile"
        Me.lblFile.Text = "File CSV"
        '
        'txtFile
        '
        Me.txtFile.Location = New System.Drawing.Point(70, 12)
        Me.txtFile.Name = "txtFile"
        Me.txtFile.Size = New System.Drawing.Size(270, 20)
        Me.txtFile.TabIndex = 0
        '
        'cmdSfoglia
        '
        Me.cmdSfoglia.Location = New System.Drawing.Point(346, 10)
        Me.cmdSfoglia.Name = "cmdSfoglia"
        Me.cmdSfoglia.Size = New System.Drawing.Size(28, 23)
        Me.cmdSfoglia.TabIndex = 1
        Me.cmdSfoglia.Text = "..."
        '
        'grpSeparatore
        '
        Me.grpSeparatore.Controls.Add(Me.optVirgola)
        Me.grpSeparatore.Controls.Add(Me.optPunto)
        Me.grpSeparatore.Location = New System.Drawing.Point(12, 42)
        Me.grpSeparatore.Name = "grpSeparatore"
        Me.grpSeparatore.Size = New System.Drawing.Size(362, 70)
        Me.grpSeparatore.TabIndex = 2
        Me.grpSeparatore.Text = "Separatore decimali"
        '
        'optVirgola
        '
        Me.optVirgola.AutoSize = True
        Me.optVirgola.Checked = True
        Me.optVirgola.Location = New System.Drawing.Point(15, 22)
        Me.optVirgola.Name = "optVirgola"
        Me.optVirgola.TabStop = True
        Me.optVirgola.Text = "Virgola (1234,56)"
        '
        'optPunto
        '
        Me.optPunto.AutoSize = True
        Me.optPunto.Location = New System.Drawing.Point(15, 45)
        Me.optPunto.Name = "optPunto"
        Me.optPunto.Text = "Punto (1234.56)"
        '
        'chkTipo
        '
        Me.chkTipo.AutoSize = True
        Me.chkTipo.Location = New System.Drawing.Point(12, 120)
        Me.chkTipo.Name = "chkTipo"
        Me.chkTipo.TabIndex = 3
        Me.chkTipo.Text = "Tipo invio e protocolli dal file"
        '
        'OK_Button
        '
        Me.OK_Button.Location = New System.Drawing.Point(226, 150)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(72, 23)
        Me.OK_Button.TabIndex = 4
        Me.OK_Button.Text = "Importa"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(302, 150)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(72, 23)
        Me.Cancel_Button.TabIndex = 5
        Me.Cancel_Button.Text = "Annulla"
        '
        'OpenFileDialogCSV
        '
        Me.OpenFileDialogCSV.Filter = "File CSV (*.csv)|*.csv"
        '
        'frmImportaCSV
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(386, 185)
        Me.Controls.Add(Me.lblFile)
        Me.Controls.Add(Me.txtFile)
        Me.Controls.Add(Me.cmdSfoglia)
        Me.Controls.Add(Me.grpSeparatore)
        Me.Controls.Add(Me.chkTipo)
        Me.Controls.Add(Me.OK_Button)
        Me.Controls.Add(Me.Cancel_Button)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.IconOptions.Image = My.Resources.Resources.CU2026
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmImportaCSV"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Importa percipienti da file CSV"
        Me.grpSeparatore.ResumeLayout(False)
        Me.grpSeparatore.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblFile As Label
    Friend WithEvents txtFile As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cmdSfoglia As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents grpSeparatore As DevExpress.XtraEditors.GroupControl
    Friend WithEvents optVirgola As RadioButton
    Friend WithEvents optPunto As RadioButton
    Friend WithEvents chkTipo As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents OK_Button As Button
    Friend WithEvents Cancel_Button As Button
    Friend WithEvents OpenFileDialogCSV As OpenFileDialog
End Class
