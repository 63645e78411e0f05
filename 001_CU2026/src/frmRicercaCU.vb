''' <summary>
''' Not yet working: the search of a certification already sent, to replace or cancel it
''' (frmModello's RichiamaD button).
''' </summary>
Public Class frmRicercaCU
    Inherits DevExpress.XtraEditors.XtraForm

End Class
