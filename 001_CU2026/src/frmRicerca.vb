''' <summary>
''' Not yet working: the lookup of a code table (CODICE, DESCRIZIONE), such as _TCANNOTAZIONI from
''' frmCU's annotations help.
''' </summary>
Public Class frmRicerca
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>Not yet working: it is to list the rows of Tabella that match Filtro.</summary>
    Public Sub CortruisciRicerca(ByVal Tabella As String, ByVal Filtro As String)
    End Sub

End Class
