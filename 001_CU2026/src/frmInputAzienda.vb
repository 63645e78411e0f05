''' <summary>
''' Not yet working: the choice of the company (it is to set CodAnaAzienda and AziendaAbaco and
''' open frmGestioneModello). frmStart shows it once the archive is open.
''' </summary>
Public Class frmInputAzienda
    Inherits DevExpress.XtraEditors.XtraForm

End Class
