''' <summary>
''' Not yet working: the making of the telematic file, shown when frmModello closes through
''' "Invia file".
''' </summary>
Public Class frmInvioTelematico
    Inherits DevExpress.XtraEditors.XtraForm

End Class
