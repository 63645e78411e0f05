Imports System.Windows.Forms
Imports CU2026

''' <summary>
''' The declaration screen (frmModello) behind the licence check, opened as frmGestioneModello opens
''' it and driven through its ribbon buttons.
''' </summary>
Public Class ModelloTest

    ''' <summary>
    ''' Answers the message boxes shown on this thread with the given answer, noting their titles;
    ''' the program's error box is answered Yes (go on), as No would end the run.
    ''' </summary>
    Private Class Risposte
        Implements IDisposable

        Public ReadOnly Titoli As New List(Of String)
        Private ReadOnly Risposta As DialogResult
        Private WithEvents Orologio As New Timer With {.Interval = 100}

        Public Sub New(ByVal Risposta As DialogResult)
            Me.Risposta = Risposta
            Orologio.Start()
        End Sub

        Private Sub Orologio_Tick(sender As Object, e As EventArgs) Handles Orologio.Tick
            For Each Finestra As Form In Application.OpenForms.Cast(Of Form).ToList()
                If Finestra.Modal AndAlso Not TypeOf Finestra Is frmCU Then
                    Titoli.Add(Finestra.Text)
                    Finestra.DialogResult = If(Finestra.Text = "Gestione errori", DialogResult.Yes, Risposta)
                End If
            Next
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Orologio.Dispose()
        End Sub

    End Class

    ''' <summary>Runs Comando, which opens frmCU modally; Azione runs inside the dialog, then frmCU is closed.</summary>
    Private Shared Sub ConFrmCU(ByVal Comando As Action, ByVal Azione As Action)
        Using Orologio As New Timer With {.Interval = 100}
            AddHandler Orologio.Tick,
                Sub()
                    For Each Finestra As Form In Application.OpenForms.Cast(Of Form).ToList()
                        If Finestra.Modal AndAlso TypeOf Finestra Is frmCU Then
                            Orologio.Stop()
                            Azione()
                            Finestra.Close()
                        End If
                    Next
                End Sub
            Orologio.Start()
            Comando()
        End Using
    End Sub

    ''' <summary>Opens declaration ID as frmGestioneModello does, on the program's default instance.</summary>
    Private Shared Function ApriModello(ByVal ID As Long) As frmModello
        Dim Modello As frmModello = CU2026.My.MyProject.Forms.frmModello
        Modello.CreaColonne("0", 0)
        Modello.RichiamaModelloEsistente(ID)
        Modello.Show()
        Attendi(100)
        Return Modello
    End Function

    ''' <summary>Closes every form left open, answering No to the save prompt.</summary>
    Private Shared Sub ChiudiTutto()
        SaveSetting("CU2026", "Run", "CUAperta", "")
        SaveSetting("CU2026", "Run", "ChiudiXErrore", "")
        Using New Risposte(DialogResult.No)
            For Volta As Integer = 1 To 2
                For Each Finestra As Form In Application.OpenForms.Cast(Of Form).ToList()
                    If Not Finestra.IsDisposed Then Finestra.Close()
                Next
            Next
        End Using
    End Sub

    ''' <summary>A recipient as frmCU adds it: Dato and the section variables, then AggiungiRiga.</summary>
    Private Shared Sub AggiungiPercipiente(ByVal Modello As frmModello, ByVal CF As String, ByVal Cognome As String, ByVal G As Boolean, ByVal H As Boolean, ByVal L As Boolean)
        Modello.SvuotaDati(True, True, True, True)
        Dato(1) = CF
        Dato(2) = Cognome
        Dato(3) = "MARIO"
        Dato(22) = G
        Dato(23) = H
        Dato(35) = L
        Dato(26) = If(G, 1, 0)
        Dato(27) = If(H, 1, 0)
        Dato(36) = If(L, 1, 0)
        Dato(28) = "0"
        Dato(38) = True
        DB001001 = 30000.5D
        AU001006 = "1"
        AU001004 = 2000D
        LB001001 = 1500D
        Modello.AggiungiRiga(False, If(H, 1, 0), If(G, 1, 0), If(L, 1, 0), False, 0)
    End Sub

    ''' <summary>
    ''' A new archive with declaration 1 saved from the screen, left open: ROSSI (progressive 1)
    ''' with modules G, H and L, BIANCHI (2) with H only.
    ''' </summary>
    Private Shared Function ModelloSalvato() As frmModello
        ApriProgramma()
        Dim Modello = ApriModello(0)
        Modello.txtDATAFIRMA.Text = "15/02/2026"
        AggiungiPercipiente(Modello, "RSSMRA80A01H501U", "ROSSI", True, True, True)
        AggiungiPercipiente(Modello, "BNCLCU85M41D612X", "BIANCHI", False, True, False)
        Using Messaggi As New Risposte(DialogResult.No)
            Modello.BarButtonItemSalva.PerformClick()
            Assert.Empty(Messaggi.Titoli)
        End Using
        Assert.Equal("1", Modello.lblID.Text)
        Return Modello
    End Function

    Private Shared Function Conta(ByVal Tabella As String) As Integer
        Return CInt(Base.Execute("SELECT COUNT(*) AS N FROM " & Tabella).Fields("N").Value)
    End Function

    ''' <summary>The rows of the grid as drawn (the DataGridView inside the grid stand-in).</summary>
    Private Shared Function Griglia(ByVal Modello As frmModello) As DataGridView
        Return CType(Modello.GridControlPercipienti.Controls(0), DataGridView)
    End Function

    Private Shared Sub Seleziona(ByVal Modello As frmModello, ByVal Riga As Integer)
        Griglia(Modello).ClearSelection()
        Griglia(Modello).Rows(Riga).Selected = True
    End Sub

    <Fact>
    Public Sub SalvaChiudiERichiamaConPercipientiEModuli()
        ApriProgramma()
        Try
            Dim Modello = ApriModello(0)
            Using Messaggi As New Risposte(DialogResult.Yes)
                Modello.txtDATAFIRMA.Text = "15/02/2026"
                Modello.txtCTCF.Text = Modello.lblCF.Text
                Modello.txtCELLULARE.Text = "3331234567"
                AggiungiPercipiente(Modello, "RSSMRA80A01H501U", "ROSSI", True, True, True)
                AggiungiPercipiente(Modello, "BNCLCU85M41D612X", "BIANCHI", False, True, False)
                Modello.BarButtonItemSalva.PerformClick()
                Assert.Equal("1", Modello.lblID.Text)
                ' A change after the save is saved on leaving, answering Yes to "Salvo le modifiche?".
                AggiungiPercipiente(Modello, "VRDGPP70A01H501X", "VERDI", False, False, True)
                Modello.BarButtonItemCambiaModello.PerformClick()
                Assert.Equal({"Certificazione Unica 2026"}, Messaggi.Titoli)
            End Using
            Assert.True(Modello.IsDisposed)
            Assert.True(CU2026.My.MyProject.Forms.frmGestioneModello.Visible)

            Modello = ApriModello(1)
            Assert.Equal("ALFA SRL", Modello.lblDenominazione.Text)
            Assert.Equal("15/02/2026", Modello.txtDATAFIRMA.Text)
            Assert.True(Modello.chkFIRMA.Checked)
            Assert.False(Modello.chkFIRMASOSTITUTO.Checked)
            Assert.Equal("3331234567", Modello.txtCELLULARE.Text)
            Assert.Equal("X", Modello.lblCT.Text)
            Assert.Equal({"1", "2", "2"}, {Modello.lblNG.Text, Modello.lblNH.Text, Modello.lblNL.Text})
            Assert.Equal(3, Griglia(Modello).Rows.Count)
            Dim D = Modello.dsD.Tables("D")
            Assert.Equal({"ROSSI", "BIANCHI", "VERDI"}, D.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("COGNOME"))))
            Assert.Equal({True, True, True}, D.Rows.Cast(Of DataRow).Select(Function(r) CBool(r("FLAGCONFERMA"))))
            Assert.Equal(30000.5D, Modello.dsG1.Tables("G1").Rows(0)("DB001001"))
            Assert.Equal({1, 1, 1}, {Modello.dsG2.Tables("G2").Rows.Count, Modello.dsG3.Tables("G3").Rows.Count, Modello.dsG4.Tables("G4").Rows.Count})
            Assert.Equal({1L, 2L}, Modello.dsH.Tables("H").Rows.Cast(Of DataRow).Select(Function(r) CLng(r("PROGRESSIVO"))))
            Assert.Equal(2000D, Modello.dsH.Tables("H").Rows(0)("AU001004"))
            Assert.Equal({1L, 3L}, Modello.dsL.Tables("L").Rows.Cast(Of DataRow).Select(Function(r) CLng(r("PROGRESSIVO"))))
        Finally
            ChiudiTutto()
        End Try
    End Sub

    <Fact>
    Public Sub EliminaModelloCancellaOgniTabella()
        Try
            Dim Modello = ModelloSalvato()
            Using Messaggi As New Risposte(DialogResult.Yes)
                Modello.BarButtonItemElimina.PerformClick()
                Assert.Equal({"Certificazione Unica 2026"}, Messaggi.Titoli)
            End Using
            For Each Tabella In {"AB_FRONTESPIZIO", "CT", "D", "G1", "G2", "G3", "G4", "H", "L"}
                Assert.Equal(0, Conta(Tabella))
            Next
            Assert.True(Modello.IsDisposed)
            Assert.True(CU2026.My.MyProject.Forms.frmGestioneModello.Visible)
        Finally
            ChiudiTutto()
        End Try
    End Sub

End Class
