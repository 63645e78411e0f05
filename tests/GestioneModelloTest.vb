''' <summary>
''' Runs a new ordinary declaration through the model list and back. Nuovo disposes
''' frmGestioneModello and shows frmModello with send type 0 marked and no recipients. The test then
''' moves the signature to the substitute in quadro CT, saves and returns to the list, and reopens
''' the saved row to check that those values came back.
''' </summary>
Public Class GestioneModelloTest

    <Fact>
    Public Sub NuovoModelloOrdinarioSalvatoTornaInElencoESiRiapre()
        ApriProgramma()
        Dim Gestione = CU2026.My.MyProject.Forms.frmGestioneModello
        Gestione.Show()
        Gestione.cmdNuovo.PerformClick()
        Assert.True(Gestione.IsDisposed)

        Dim Modello = CU2026.My.MyProject.Forms.frmModello
        Assert.True(Modello.Visible)
        Assert.Equal("X", Modello.lblTIPOINVIO_0.Text)
        Assert.Equal(0, Modello.dsD.Tables("D").Rows.Count)
        ' Signed by the substitute in quadro CT, not on the front page.
        Modello.chkFIRMA.Checked = False
        Modello.txtCTCF.Text = Modello.lblCF.Text
        Modello.chkFIRMASOSTITUTO.Checked = True
        Modello.txtFIRMAST.Text = "ROSSI MARIO"
        Dim ID As Long
        Using Risposte As New RispostaMessaggi
            Modello.BarButtonItemSalva.PerformClick()
            ' The saved ID must later head the list and come back in the reopened form's lblID.
            ID = CLng(Modello.lblID.Text)
            ' "Torna alla scelta modello": "Salvo le modifiche?" is answered No.
            Modello.BarButtonItemCambiaModello.PerformClick()
            ' Only one title is expected, so the save itself raised no message.
            Assert.Equal({"Certificazione Unica 2026"}, Risposte.Titoli)
        End Using
        Assert.True(Modello.IsDisposed)

        Gestione = Application.OpenForms.OfType(Of CU2026.frmGestioneModello).Single()
        Assert.Equal(ID, Gestione.GridViewModelli.GetRowCellValue(0, "ID"))
        AziendaTest.ScegliRiga(Gestione.GridControlModelli, 0)
        Gestione.cmdApri.PerformClick()
        ' The form is read again from My.Forms, which replaces the disposed instance with a new
        ' form.
        Modello = CU2026.My.MyProject.Forms.frmModello
        Assert.Equal(CStr(ID), Modello.lblID.Text)
        Assert.Equal("ROSSI MARIO", Modello.txtFIRMAST.Text)
        Assert.False(Modello.chkFIRMA.Checked)
        Assert.True(Modello.chkFIRMASOSTITUTO.Checked)
        Assert.Equal("X", Modello.lblTIPOINVIO_0.Text)
        Using New RispostaMessaggi
            Modello.Close()
        End Using
        Application.OpenForms.OfType(Of CU2026.frmGestioneModello).Single().Close()
    End Sub

End Class
