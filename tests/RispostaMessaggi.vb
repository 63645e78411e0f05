''' <summary>
''' Answers the message boxes a print shows on this thread: a timer that ticks inside the box's
''' modal loop notes the box's title and closes it with No, so an error box stops the print.
''' </summary>
Friend Class RispostaMessaggi
    Implements IDisposable

    Public ReadOnly Titoli As New List(Of String)
    Private WithEvents Orologio As New Timer With {.Interval = 200}

    Public Sub New()
        Orologio.Start()
    End Sub

    Private Sub Orologio_Tick(sender As Object, e As EventArgs) Handles Orologio.Tick
        For Each Finestra As Form In Application.OpenForms.Cast(Of Form).ToList()
            If Finestra.Modal Then
                Titoli.Add(Finestra.Text)
                Finestra.DialogResult = DialogResult.No
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Orologio.Dispose()
    End Sub

End Class
