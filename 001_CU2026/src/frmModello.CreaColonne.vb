' Sets up the certificate form's header for the kind of submission being edited, and handles the
' save prompt when the form closes. CreaColonne stores the type code in TipoModello, marks the
' matching label and enables or disables the recall button. When ControllaUscita is set, closing
' asks whether to save, runs ControllaDati before Salva, then opens frmInvioTelematico or
' frmGestioneModello according to InviaFile and disposes this form.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid


Partial Public Class frmModello
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    REM Tipo modello di certificazioni inviate 0 Ordinarie, 1 sostitutiche, 2 annullamento

    Public Sub CreaColonne(ByVal cTipoModello As String, ByVal cEVENTIECCEZIONALI As Integer)

        TipoModello = cTipoModello

        ' Only the code "0" counts as ordinary; any other value, such as "1" or "2", takes the
        ' substitute/cancellation branch.
        If TipoModello = "0" Then
            lblTIPOINVIO_0.Text = "X"
            BarButtonItemRichiamaD.Enabled = False
            stbPanelLeftTipo.Caption = "Tipo certificazioni ordinarie"
        Else
            lblTIPOINVIO_1_2.Text = "X"
            BarButtonItemRichiamaD.Enabled = True
            stbPanelLeftTipo.Caption = "Tipo certificazioni Sostitutive/Annullamento"
        End If

        ' A count of zero or less leaves the label blank, so 3 shows "3" but 0 shows nothing.
        If cEVENTIECCEZIONALI > 0 Then
            lblEVENTIECCEZIONALI.Text = CStr(cEVENTIECCEZIONALI)
        Else
            lblEVENTIECCEZIONALI.Text = ""
        End If

    End Sub

    Private Sub frmModello_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        If ControllaUscita Then
            Select Case MsgBox("Salvo le modifiche?", MsgBoxStyle.YesNoCancel + MsgBoxStyle.Question, Text)
                Case MsgBoxResult.Yes
                    ' If validation fails, nothing is saved and the close is cancelled, keeping
                    ' the user on the form.
                    If ControllaDati() Then
                        Salva()
                        If InviaFile Then
                            frmInvioTelematico.Show()
                        Else
                            frmGestioneModello.Show()
                        End If
                        ' Any error raised by Dispose is skipped so the close handler can finish.
                        On Error Resume Next
                        Dispose()
                        On Error GoTo 0
                    Else
                        e.Cancel = True
                    End If
                Case MsgBoxResult.Cancel
                    e.Cancel = True
                ' Answering No skips saving but still opens the next form and disposes this one.
                Case Else
                    If InviaFile Then
                        frmInvioTelematico.Show()
                    Else
                        frmGestioneModello.Show()
                    End If
                    On Error Resume Next
                    Dispose()
                    On Error GoTo 0
            End Select
            ' A close that was called off also calls off "Crea file", so a later close goes back
            ' to the list of declarations.
            If e.Cancel Then InviaFile = False
        End If
    End Sub

End Class
