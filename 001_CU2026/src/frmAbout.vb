''' <summary>
''' "Informazioni su ...": the program's name, its version (as frmStart shows it) and the licence
''' client's answer on the licence.
''' </summary>
Public Class frmAbout

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub frmAbout_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Version.Text = "Versione: " & My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor

        Dim ClsLicenza As New RegistrazioneCU2026.clsRegistrazioneCU2026
        If ClsLicenza.PresenzaLicenza() Then
            lblLicenza.Text = "Licenza presente"
        Else
            lblLicenza.Text = "Licenza non presente"
        End If
        If VersioneDemo() Then lblLicenza.Text = lblLicenza.Text & " - Versione dimostrativa"

    End Sub

    Private Sub cmdOk_Click(sender As Object, e As EventArgs) Handles cmdOk.Click
        Me.Close()
    End Sub

End Class
