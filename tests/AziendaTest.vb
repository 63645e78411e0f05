Public Class AziendaTest

    ''' <summary>Makes row Riga of the grid the only one selected, as a click on it would.</summary>
    Friend Shared Sub ScegliRiga(ByVal Griglia As DevExpress.XtraGrid.GridControl, ByVal Riga As Integer)
        Dim Righe As DataGridView = CType(Griglia.Controls(0), DataGridView)
        Righe.ClearSelection()
        Righe.Rows(Riga).Selected = True
    End Sub

    ''' <summary>
    ''' A double click of the left button on row Riga, as the window system sends it to the grid:
    ''' down, up, double click, up, at the middle of the row's first cell.
    ''' </summary>
    Friend Shared Sub DoppioClic(ByVal Griglia As DevExpress.XtraGrid.GridControl, ByVal Riga As Integer)
        Dim Righe As DataGridView = CType(Griglia.Controls(0), DataGridView)
        Dim Cella As Drawing.Rectangle = Righe.GetCellDisplayRectangle(0, Riga, False)
        Dim Punto As New IntPtr((Cella.Y + Cella.Height \ 2) << 16 Or (Cella.X + Cella.Width \ 2))
        Dim WndProc As Reflection.MethodInfo = GetType(DataGridView).GetMethod("WndProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        For Each Messaggio As Integer In {&H201, &H202, &H203, &H202}
            WndProc.Invoke(Righe, {Message.Create(Righe.Handle, Messaggio, New IntPtr(If(Messaggio = &H202, 0, 1)), Punto)})
        Next
    End Sub

    <Fact>
    Public Sub AziendaAggiuntaCambiataESceltaApreIModelli()
        ApriProgramma()
        Dim Azienda = CU2026.My.MyProject.Forms.frmInputAzienda
        Azienda.Show()
        Azienda.cmdNuova.PerformClick()
        Azienda.txtCodiceAZ.Text = "AZ2"
        Azienda.txtCF.Text = "12345678903"
        Azienda.txtRS.Text = "BETA SRL"
        Azienda.chkRCASIPARTICOLARI.Checked = True
        Azienda.cmdSalva.PerformClick()

        ' AZ1 then AZ2: the new company is changed through "Modifica".
        ScegliRiga(Azienda.GridControlAziende, 1)
        Azienda.cmdModifica.PerformClick()
        Assert.Equal("BETA SRL", Azienda.txtRS.Text)
        Azienda.txtINTCF.Text = "RSSMRA80A01H501U"
        Azienda.cmdSalva.PerformClick()
        Dim rs = CU2026.Base.Execute("SELECT * FROM AB_AZIENDE WHERE CodiceAZ=?", "AZ2")
        Assert.Equal({"12345678903", "BETA SRL", "RSSMRA80A01H501U"}, {rs.Fields("CF").Value, rs.Fields("RS").Value, rs.Fields("INTCF").Value})
        Assert.True(rs.Fields("RCASIPARTICOLARI").Value)
        Assert.False(rs.Fields("Persona").Value)

        ' A double click on AZ2 chooses it.
        DoppioClic(Azienda.GridControlAziende, 1)
        Attendi()
        Assert.Equal("AZ2", CU2026.CodAnaAzienda)
        Assert.True(Azienda.IsDisposed)
        Dim Gestione = Application.OpenForms.OfType(Of CU2026.frmGestioneModello).Single()
        Assert.True(Gestione.Visible)
        Gestione.Close()
    End Sub

    <Fact>
    Public Sub CodiceFiscaleNonValidoRifiutato()
        ApriProgramma()
        Dim Azienda = CU2026.My.MyProject.Forms.frmInputAzienda
        Azienda.Show()
        Azienda.txtCodiceAZ.Text = "AZ3"
        Azienda.txtCF.Text = "RSSMRA80A01H501X"
        Using Risposte As New RispostaMessaggi
            Azienda.cmdSalva.PerformClick()
            Assert.Equal({Azienda.Text}, Risposte.Titoli)
        End Using
        Assert.True(CU2026.Base.Execute("SELECT CodiceAZ FROM AB_AZIENDE WHERE CodiceAZ=?", "AZ3").EOF)
        Azienda.Close()
    End Sub

End Class
