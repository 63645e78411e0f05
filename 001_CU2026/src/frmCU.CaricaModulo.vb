Partial Public Class frmCU
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ' The module of sections G, H and L on show when the recipient is saved (0 for a section not
    ' ticked), passed to frmModello.AggiungiRiga.
    Private NModuloQG, NModuloQH, NModuloQL As Long

    ''' <summary>
    ''' Loads module n of each section whose flag is True from frmModello's data sets into the
    ''' section variables: G from G1 to G4, H from H, L from L. A module with no row leaves the
    ''' section's variables empty.
    ''' </summary>
    Private Sub RiempiDatiHGL(ByVal Progressivo As Long, Optional ByVal QuadroH As Boolean = False, Optional ByVal ModuloH As Long = 0, Optional ByVal QuadroG As Boolean = False, Optional ByVal ModuloG As Long = 0, Optional ByVal QuadroL As Boolean = False, Optional ByVal ModuloL As Long = 0)
        On Error GoTo errLocale

        If QuadroG Then
            SvuotaVariabiliQuadri("DB", "DC", "DF", "DN", "ANNOTAZIONI")
            CaricaModulo(frmModello.dsG1, "G1", Progressivo, ModuloG)
            CaricaModulo(frmModello.dsG2, "G2", Progressivo, ModuloG)
            CaricaModulo(frmModello.dsG3, "G3", Progressivo, ModuloG)
            CaricaModulo(frmModello.dsG4, "G4", Progressivo, ModuloG)
        End If
        If QuadroH Then
            SvuotaVariabiliQuadri("AU")
            CaricaModulo(frmModello.dsH, "H", Progressivo, ModuloH)
        End If
        If QuadroL Then
            SvuotaVariabiliQuadri("LB")
            CaricaModulo(frmModello.dsL, "L", Progressivo, ModuloL)
        End If
        Exit Sub

errLocale:
        Cursor.Current = Cursors.Default
        If GestioneERRORE(Err.Number, Err.Description, "RiempiDatiHGL", False) <> "N" Then Resume Next
        End
    End Sub

    Private Sub CaricaModulo(ByVal ds As DataSet, ByVal Tabella As String, ByVal Progressivo As Long, ByVal Modulo As Long)
        If ds.Tables(Tabella) Is Nothing Then Exit Sub
        For Each Riga As DataRow In ds.Tables(Tabella).Select("PROGRESSIVO=" & Progressivo & " AND MODULO=" & Modulo)
            CaricaVariabiliQuadri(Riga)
            Exit For
        Next
    End Sub

End Class
