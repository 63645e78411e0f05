''' <summary>
''' The declarations (AB_FRONTESPIZIO) of the current company, CodAnaAzienda. "Apri" (or a double
''' click on the list) opens the chosen one, "Crea" a new one of the kind and eventi eccezionali
''' chosen below the list; both go through frmModello's default instance, which frmCU writes back
''' to, and close this screen: frmModello shows it again when it closes.
''' </summary>
Public Class frmGestioneModello
    Inherits DevExpress.XtraEditors.XtraForm

    Private daModelli As New OleDb.OleDbDataAdapter()
    Private dsModelli As New DataSet()

    Private Sub frmGestioneModello_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        On Error GoTo Errore
        daModelli.Fill(dsModelli, Base.Execute("SELECT * FROM AB_FRONTESPIZIO WHERE CodiceAZ=? ORDER BY ID", CodAnaAzienda), "AB_FRONTESPIZIO")
        GridControlModelli.DataSource = dsModelli
        GridControlModelli.DataMember = "AB_FRONTESPIZIO"
        Exit Sub
Errore:
        If basGestioneErrore.GestioneERRORE(Err.Number, Err.Description, Text & " frmGestioneModello_Load", False) <> "N" Then Resume Next
        End
    End Sub

    Private Sub cmdApri_Click(sender As Object, e As EventArgs) Handles cmdApri.Click, GridControlModelli.DoubleClick
        Dim Righe() As Integer = GridViewModelli.GetSelectedRows()
        If Righe.Length = 0 Then Exit Sub
        Dim Riga As DataRowView = GridViewModelli.GetRow(Righe(0))
        ApriModello(Riga("TIPOINVIO"), Riga("EVENTIECCEZIONALI"), Riga("ID"))
    End Sub

    Private Sub cmdNuovo_Click(sender As Object, e As EventArgs) Handles cmdNuovo.Click
        Dim Tipo As String = "0"
        If optTIPOINVIO_1.Checked Then Tipo = "1"
        If optTIPOINVIO_2.Checked Then Tipo = "2"
        ApriModello(Tipo, CInt(Val(txtEVENTIECCEZIONALI.Text)), 0)
    End Sub

    ''' <summary>Opens declaration ID (0 for a new one) in frmModello's default instance.</summary>
    Private Sub ApriModello(ByVal Tipo As String, ByVal EventiEccezionali As Integer, ByVal ID As Long)
        frmModello.CreaColonne(Tipo, EventiEccezionali)
        frmModello.RichiamaModelloEsistente(ID)
        frmModello.Show()
        Me.Close()
    End Sub

End Class
