Partial Public Class frmModello
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' The progressive for a new recipient: one more than the highest PROGRESSIVO of table D (rows
    ''' deleted since the load aside), 1 for an empty list.
    ''' </summary>
    Public Function ProgressivoLibero() As Long
        ProgressivoLibero = 1
        For Each Riga As DataRow In dsD.Tables("D").Rows
            If Riga.RowState <> DataRowState.Deleted AndAlso Not IsDBNull(Riga("PROGRESSIVO")) Then
                If Riga("PROGRESSIVO") >= ProgressivoLibero Then ProgressivoLibero = Riga("PROGRESSIVO") + 1
            End If
        Next
    End Function

    ''' <summary>
    ''' Shows in the status bar how many recipients carry anomalous data (DatoAnomalo), or nothing
    ''' when none does.
    ''' </summary>
    Friend Sub AccendiLBLAnomalie()
        Dim Anomali As Integer = 0
        If dsD.Tables("D") IsNot Nothing Then
            For Each Riga As DataRow In dsD.Tables("D").Rows
                If Riga.RowState <> DataRowState.Deleted AndAlso Not IsDBNull(Riga("DatoAnomalo")) Then
                    If Riga("DatoAnomalo") Then Anomali += 1
                End If
            Next
        End If

        If Anomali = 0 Then
            stbPanelLeftAnamalieDettagli.Caption = ""
        Else
            stbPanelLeftAnamalieDettagli.Caption = "Percipienti con dati anomali: " & Anomali
        End If
    End Sub

    ''' <summary>
    ''' Empties the buffers shared with frmCU before a recipient is entered or loaded: Dato (table
    ''' D) and the variables of sections G (DB, DC, DF, DN, ANNOTAZIONI), H (AU) and L (LB).
    ''' </summary>
    Public Sub SvuotaDati(ByVal SvuotaD As Boolean, ByVal SvuotaG As Boolean, ByVal SvuotaH As Boolean, ByVal SvuotaL As Boolean)
        If SvuotaD Then
            For i As Integer = 0 To 40
                Select Case i
                    Case 22, 23, 24, 32, 35, 38, 39, 40
                        Dato(i) = False
                    Case 26, 27, 36
                        Dato(i) = 0
                    Case Else
                        Dato(i) = ""
                End Select
            Next
        End If
        If SvuotaG Then SvuotaVariabiliQuadri("DB", "DC", "DF", "DN", "ANNOTAZIONI")
        If SvuotaH Then SvuotaVariabiliQuadri("AU")
        If SvuotaL Then SvuotaVariabiliQuadri("LB")
    End Sub

    ''' <summary>Prints the recipients list across the page when Orizzontale is True.</summary>
    Private Sub ImpostaAnteprimaListe(ByVal ps As DevExpress.XtraPrinting.PrintingSystemBase, ByVal Orizzontale As Boolean)
        ps.PageSettings.Landscape = Orizzontale
    End Sub

End Class
