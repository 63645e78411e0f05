''' <summary>
''' Not yet working: the information box (frmModello's Info button).
''' </summary>
Public Class frmAbout
    Inherits DevExpress.XtraEditors.XtraForm

End Class
