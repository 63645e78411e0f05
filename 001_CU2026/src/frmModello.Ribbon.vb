' Keeps the ribbon and the tab control in step: whenever the ribbon's page changes or it is
' clicked while RibbonPageUtilitaEsportazioni is selected, tabModello switches to UiTabPageD, and
' other pages leave it unchanged.
Partial Public Class frmModello
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Private Sub RibbonControl_SelectedPageChanged(sender As Object, e As EventArgs) Handles RibbonControl.SelectedPageChanged, RibbonControl.Click
        If RibbonControl.SelectedPage Is RibbonPageUtilitaEsportazioni Then
            tabModello.SelectedPage = UiTabPageD
        End If
    End Sub

End Class
