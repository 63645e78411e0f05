Partial Public Class frmModello
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' "Seleziona tutti" (pages Stampe and Utilità): every recipient of the grid is selected, on the
    ''' Percipienti tab, for the commands that act on the selected rows.
    ''' </summary>
    Private Sub BarButtonItemSelectAll_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemSelectAll.ItemClick, BarButtonItemSelectAll2.ItemClick
        tabModello.SelectedPage = UiTabPageD
        GridViewPercipienti.ExpandAllGroups()
        GridViewPercipienti.SelectAll()
    End Sub

    ''' <summary>A recipient with anomalous data (DatoAnomalo) is shown in red.</summary>
    Private Sub GridViewPercipienti_RowStyle(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowStyleEventArgs) Handles GridViewPercipienti.RowStyle
        If GridViewPercipienti.IsDataRow(e.RowHandle) = False Then Exit Sub
        Dim Anomalo As Object = GridViewPercipienti.GetRowCellValue(e.RowHandle, "DatoAnomalo")
        If IsDBNull(Anomalo) = False AndAlso Anomalo = True Then
            e.Appearance.ForeColor = Color.Red
            e.HighPriority = True
        End If
    End Sub

    ''' <summary>
    ''' Saves the declaration a minute after the last change (Salva stops the timer); while a
    ''' recipient is open in frmCU it waits for the next tick.
    ''' </summary>
    Private Sub TimerAutoSalvataggio_Tick(sender As Object, e As EventArgs) Handles TimerAutoSalvataggio.Tick
        If GetSetting("CU2026", "Run", "CUAperta", "") = "Si" Then Exit Sub
        Salva()
    End Sub

    ''' <summary>
    ''' On while the print library runs: once the library notes in ChiudiXErrore that it stopped on
    ''' an error, the form is given back.
    ''' </summary>
    Private Sub TimerErroreiClassi_Tick(sender As Object, e As EventArgs) Handles TimerErroreiClassi.Tick
        If GetSetting("CU2026", "Run", "ChiudiXErrore", "") = "" Then Exit Sub
        SaveSetting("CU2026", "Run", "ChiudiXErrore", "")
        TimerErroreiClassi.Enabled = False
        Me.Enabled = True
        Cursor.Current = Cursors.Default
        If SplashScreenManagerAttesa.IsSplashFormVisible Then SplashScreenManagerAttesa.CloseWaitForm()
    End Sub

End Class
