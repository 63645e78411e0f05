''' <summary>
''' Answers the modal windows shown on this thread with a timer that ticks inside their modal loop,
''' once each time one is shown: notes every window's title and each message box's text. Message
''' boxes are closed with the answer PerTitolo gives for their title, or else Risposta (No unless
''' given, so an error box stops a print); other windows go to AltraFinestra, or without it are
''' answered as message boxes.
''' </summary>
Friend Class RispostaMessaggi
    Implements IDisposable

    Public ReadOnly Titoli As New List(Of String)
    Public ReadOnly Testi As New List(Of String)
    Public Risposta As DialogResult
    Public ReadOnly PerTitolo As New Dictionary(Of String, DialogResult)
    Public AltraFinestra As Action(Of Form)
    Private ReadOnly Fatte As New HashSet(Of Form)
    Private WithEvents Orologio As New Timer With {.Interval = 100}

    Public Sub New(Optional ByVal Risposta As DialogResult = DialogResult.No)
        Me.Risposta = Risposta
        Orologio.Start()
    End Sub

    ''' <summary>Answers Risposta, but the program's error box Yes (go on), as No would end the run.</summary>
    Public Shared Function Proseguendo(ByVal Risposta As DialogResult) As RispostaMessaggi
        Dim Risposte As New RispostaMessaggi(Risposta)
        Risposte.PerTitolo("Gestione errori") = DialogResult.Yes
        Return Risposte
    End Function

    Private Sub Orologio_Tick(sender As Object, e As EventArgs) Handles Orologio.Tick
        ' A window shown again (the folder dialog keeps its window) is answered again.
        Fatte.RemoveWhere(Function(f) Not f.Visible)
        For Each Finestra As Form In Application.OpenForms.Cast(Of Form).ToList()
            If Not Finestra.Modal OrElse Not Finestra.Visible OrElse Not Fatte.Add(Finestra) Then Continue For
            Titoli.Add(Finestra.Text)
            Dim Testo As Reflection.FieldInfo = Finestra.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            If Testo IsNot Nothing Then
                Testi.Add(CStr(Testo.GetValue(Finestra)))
            ElseIf AltraFinestra IsNot Nothing Then
                AltraFinestra(Finestra)
                Continue For
            End If
            Finestra.DialogResult = If(PerTitolo.ContainsKey(Finestra.Text), PerTitolo(Finestra.Text), Risposta)
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Orologio.Dispose()
    End Sub

End Class
