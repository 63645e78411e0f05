''' <summary>
''' Error handling for the On Error handlers of the print classes.
''' </summary>
Friend Module basGestioneErrore

    ''' <summary>
    ''' Shows the error and asks whether to go on. Returns "N" when the user answers No (the caller
    ''' stops, and the setting ChiudiXErrore tells the program so), "S" otherwise (the caller resumes
    ''' at the next statement).
    ''' </summary>
    Public Function GestioneERRORE(ByVal Numero As Integer, ByVal Descrizione As String, ByVal Procedura As String, ByVal Flag As Boolean) As String
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
        If MsgBox("Errore " & Numero & ": " & Descrizione & vbCrLf & "Procedura: " & Procedura & vbCrLf & vbCrLf & "Continuare?",
                  MsgBoxStyle.Critical Or MsgBoxStyle.YesNo, "Errore") = MsgBoxResult.No Then
            SaveSetting("CU2026", "Run", "ChiudiXErrore", "Si")
            Return "N"
        End If
        Return "S"
    End Function

End Module
