' Stand-in for the licence activation client of CU2026 (an outside assembly that talks to the
' licence server). There is no licence server here: the stand-in always refuses. The check ends
' at once, no licence is present, and the program counts as a demo version.

Public Class clsRegistrazioneCU2026

    Private Finito As Boolean

    Public Sub ControlloAttivazione(ByVal Riattiva As Boolean, ByVal Cartella As String)
        Finito = True
    End Sub

    Public Function FinitoAttivazione() As Boolean
        Return Finito
    End Function

    Public Function PresenzaLicenza() As Boolean
        Return False
    End Function

End Class
