''' <summary>
''' Not yet working: the import of recipients from a CSV file (frmModello's ImportCSV button).
''' </summary>
Public Class frmImportaCSV
    Inherits DevExpress.XtraEditors.XtraForm

    ' The option for the type of sending, enabled by frmModello only for substitutive and
    ' cancelling declarations.
    Friend WithEvents chkTipo As New DevExpress.XtraEditors.CheckEdit

End Class
