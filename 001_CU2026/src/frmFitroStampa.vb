' Print filter dialog. The user picks a sort order (tax code, surname or internal order) and, for
' internal order, one internal-order value or all of them. OK writes these choices into the
' StampaOrdinario, CampoDOrdinamentoStampa and CampoOrdinamentoDaStampare variables, which are
' declared outside this class. Cancel only blanks the sort field.
Imports DevExpress.Data.Control.ExpressionEditor
Imports DevExpress.Utils.Html.Internal
Imports DevExpress.XtraGrid.Views

Public Class frmFitroStampa
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' CampoOrdinamentoDaStampare is cleared first so that only the internal-order choice can set
    ''' it; choosing "Tutti" sets it to "". If no option is checked, CampoDOrdinamentoStampa keeps
    ''' whatever value it had before.
    ''' </summary>
    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        StampaOrdinario = True
        CampoOrdinamentoDaStampare = ""
        If optOrdineCF.Checked = True Then
            CampoDOrdinamentoStampa = "CF"
        End If
        If optOrdineCognome.Checked = True Then
            CampoDOrdinamentoStampa = "COGNOME"
        End If
        If optOrdineCI.Checked = True Then
            CampoDOrdinamentoStampa = "ORDINEINTERNO"
            CampoOrdinamentoDaStampare = cmbRaggruppamento.EditValue
        End If

        Me.Close()
        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Only the sort field is cleared; StampaOrdinario and CampoOrdinamentoDaStampare keep their
    ''' earlier values.
    ''' </summary>
    Private Sub Cancel_Button_Click(sender As Object, e As EventArgs) Handles Cancel_Button.Click
        CampoDOrdinamentoStampa = ""
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Fills the combo with the distinct internal-order values of D for the ID shown in
    ''' frmModello.lblID. CLng raises an error if that label is not numeric.
    ''' </summary>
    Private Sub optOrdineCI_CheckedChanged(sender As Object, e As EventArgs) Handles optOrdineCI.CheckedChanged
        If optOrdineCI.Checked Then
            cmbRaggruppamento.Enabled = True
            cmbRaggruppamento.Properties.Items.Clear()
            cmbRaggruppamento.Properties.Items.Add("Tutti", "", -1)
            Dim rsT As New ADODB.Recordset
            rsT.Open("SELECT ORDINEINTERNO FROM D WHERE ID=" & CLng(frmModello.lblID.Text) & " GROUP BY ORDINEINTERNO ORDER BY ORDINEINTERNO", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
            While rsT.EOF = False
                ' NULL and blank values are skipped, so the only empty-valued item is "Tutti".
                If IsDBNull(rsT.Fields("ORDINEINTERNO").Value) = False Then
                    If Trim(rsT.Fields("ORDINEINTERNO").Value) <> "" Then
                        cmbRaggruppamento.Properties.Items.Add(rsT.Fields("ORDINEINTERNO").Value, rsT.Fields("ORDINEINTERNO").Value, -1)
                    End If
                End If
                rsT.MoveNext()
            End While
            rsT.Close()
            ' Setting EditValue to "" selects "Tutti" by default.
            cmbRaggruppamento.EditValue = ""
        Else
            cmbRaggruppamento.Enabled = False
            cmbRaggruppamento.Properties.Items.Clear()
        End If
    End Sub
End Class
