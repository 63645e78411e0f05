' The error handler called from every On Error block: it shows the error and asks whether to go on.

Public Module basGestioneErrore

    ''' <summary>
    ''' Shows the error with the procedure where it happened and asks whether to go on. Returns "N"
    ''' when the user stops (the callers then end the program), "S" otherwise (they Resume Next).
    ''' Flag is passed by the callers but changes nothing here.
    ''' </summary>
    Public Function GestioneERRORE(ByVal Numero As Integer, ByVal Descrizione As String, ByVal Procedura As String, ByVal Flag As Boolean) As String

        Cursor.Current = Cursors.Default

        If MsgBox("Errore " & Numero & ": " & Descrizione & vbCrLf & "Procedura: " & Procedura & vbCrLf & vbCrLf & "Continuare?",
                  MsgBoxStyle.Critical + MsgBoxStyle.YesNo, "Gestione errori") = MsgBoxResult.No Then
            GestioneERRORE = "N"
        Else
            GestioneERRORE = "S"
        End If

    End Function

End Module
