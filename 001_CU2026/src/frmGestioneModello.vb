''' <summary>
''' Not yet working: the list of the company's declarations (AB_FRONTESPIZIO), which is to open
''' one in frmModello's default instance (CreaColonne, RichiamaModelloEsistente, Show).
''' </summary>
Public Class frmGestioneModello
    Inherits DevExpress.XtraEditors.XtraForm

End Class
