''' <summary>
''' The companies of AB_AZIENDE: the list, a new company ("Nuova") or a change to the one chosen in
''' the list ("Modifica"), stored by "Salva" only when its codice fiscale passes CheckCodFiscale.
''' "Scegli" (or a double click on the list) makes the chosen company the current one and opens
''' frmGestioneModello. Each field is named after its column: txtCF holds CF, chkPersona Persona.
''' </summary>
Public Class frmInputAzienda
    Inherits DevExpress.XtraEditors.XtraForm

    Private daAziende As New OleDb.OleDbDataAdapter()
    Private dsAziende As New DataSet()

    Private Sub frmInputAzienda_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CaricaAziende()
    End Sub

    Private Sub CaricaAziende()
        On Error GoTo Errore
        Dim rs As New ADODB.Recordset
        rs.Open("SELECT * FROM AB_AZIENDE ORDER BY CodiceAZ", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
        dsAziende = New DataSet()
        daAziende.Fill(dsAziende, rs, "AB_AZIENDE")
        GridControlAziende.DataSource = dsAziende
        GridControlAziende.DataMember = "AB_AZIENDE"
        Exit Sub
Errore:
        If basGestioneErrore.GestioneERRORE(Err.Number, Err.Description, Text & " CaricaAziende", False) <> "N" Then Resume Next
        End
    End Sub

    Private Sub cmdNuova_Click(sender As Object, e As EventArgs) Handles cmdNuova.Click
        For Each Campo As Control In GroupControlAzienda.Controls
            If TypeOf Campo Is DevExpress.XtraEditors.TextEdit Then CType(Campo, DevExpress.XtraEditors.TextEdit).Text = ""
            If TypeOf Campo Is DevExpress.XtraEditors.CheckEdit Then CType(Campo, DevExpress.XtraEditors.CheckEdit).Checked = False
        Next
        txtCodiceAZ.Focus()
    End Sub

    Private Sub cmdModifica_Click(sender As Object, e As EventArgs) Handles cmdModifica.Click
        Dim Righe() As Integer = GridViewAziende.GetSelectedRows()
        If Righe.Length = 0 Then Exit Sub
        Dim Riga As DataRowView = GridViewAziende.GetRow(Righe(0))
        For Each Campo As Control In GroupControlAzienda.Controls
            If TypeOf Campo Is DevExpress.XtraEditors.TextEdit Then CType(Campo, DevExpress.XtraEditors.TextEdit).Text = Riga(Mid(Campo.Name, 4)) & ""
            If TypeOf Campo Is DevExpress.XtraEditors.CheckEdit Then CType(Campo, DevExpress.XtraEditors.CheckEdit).Checked = Riga(Mid(Campo.Name, 4))
        Next
    End Sub

    ''' <summary>Adds the company of the fields, or changes the one with the same CodiceAZ.</summary>
    Private Sub cmdSalva_Click(sender As Object, e As EventArgs) Handles cmdSalva.Click
        On Error GoTo Errore

        If Trim(txtCodiceAZ.Text) = "" Then
            MsgBox("Codice azienda obbligatorio.", MsgBoxStyle.Exclamation, Text)
            txtCodiceAZ.Focus()
            Exit Sub
        End If
        If Not CheckCodFiscale(txtCF.Text) Then
            MsgBox("Codice fiscale dell'azienda non valido.", MsgBoxStyle.Exclamation, Text)
            txtCF.Focus()
            Exit Sub
        End If

        Dim Colonne As New List(Of String)
        Dim Valori As New List(Of Object)
        For Each Campo As Control In GroupControlAzienda.Controls
            If TypeOf Campo Is DevExpress.XtraEditors.TextEdit Then Colonne.Add(Mid(Campo.Name, 4)) : Valori.Add(Trim(CType(Campo, DevExpress.XtraEditors.TextEdit).Text))
            If TypeOf Campo Is DevExpress.XtraEditors.CheckEdit Then Colonne.Add(Mid(Campo.Name, 4)) : Valori.Add(CType(Campo, DevExpress.XtraEditors.CheckEdit).Checked)
        Next

        Dim rs As ADODB.Recordset = Base.Execute("SELECT CodiceAZ FROM AB_AZIENDE WHERE CodiceAZ=?", Trim(txtCodiceAZ.Text))
        If rs.EOF Then
            Base.Execute("INSERT INTO AB_AZIENDE (" & String.Join(", ", Colonne) & ") VALUES (" & String.Join(", ", System.Linq.Enumerable.Repeat("?", Colonne.Count)) & ")", Valori.ToArray())
        Else
            Valori.Add(Trim(txtCodiceAZ.Text))
            Base.Execute("UPDATE AB_AZIENDE SET " & String.Join("=?, ", Colonne) & "=? WHERE CodiceAZ=?", Valori.ToArray())
        End If
        rs.Close()

        CaricaAziende()
        Exit Sub
Errore:
        If basGestioneErrore.GestioneERRORE(Err.Number, Err.Description, Text & " Salva", False) <> "N" Then Resume Next
        End
    End Sub

    Private Sub cmdScegli_Click(sender As Object, e As EventArgs) Handles cmdScegli.Click, GridControlAziende.DoubleClick
        Dim Righe() As Integer = GridViewAziende.GetSelectedRows()
        If Righe.Length = 0 Then Exit Sub
        CodAnaAzienda = GridViewAziende.GetRowCellValue(Righe(0), "CodiceAZ")
        ' The company is one of Abaco Enterprise when that archive holds its movements.
        AziendaAbaco = AziendaInAbaco(CodAnaAzienda)
        frmGestioneModello.Show()
        Me.Close()
    End Sub

End Class
