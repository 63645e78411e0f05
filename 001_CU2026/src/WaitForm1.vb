''' <summary>
''' The "please wait" window that frmModello's SplashScreenManagerAttesa shows, with the caption and
''' description it is given.
''' </summary>
Public Class WaitForm1
    Inherits DevExpress.XtraWaitForm.WaitForm
End Class
