''' <summary>
''' The wait form frmProgresso shows while the PDF is being built.
''' </summary>
Public Class WaitForm1
    Inherits DevExpress.XtraWaitForm.WaitForm

    Public Sub New()
        SetCaption("Attendere")
        SetDescription("Creazione del file PDF in corso...")
    End Sub

End Class
