' Shows a wait form through SplashScreenManager1 when this form loads, hides the form itself, and
' closes the wait form when it closes.
Imports DevExpress.Utils.Svg
Imports System
Imports System.ComponentModel

Public Class frmProgresso

    Public Sub New()
        InitializeComponent()
        Me.Refresh()
    End Sub

    Private Sub frmProgresso_Load(sender As Object, e As EventArgs) Handles Me.Load
        SplashScreenManager1.ShowWaitForm()

        Me.Visible = False

    End Sub

    Private Sub frmProgresso_Closing(sender As Object, e As CancelEventArgs) Handles Me.Closing
        SplashScreenManager1.CloseWaitForm()
    End Sub


End Class
