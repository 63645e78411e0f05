''' <summary>
''' The lookup of a code table (CODICE, DESCRIZIONE), such as _TCANNOTAZIONI from frmCU's
''' annotations help: the rows are shown read only, and the user closes the window.
''' </summary>
Public Class frmRicerca
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents grdRicerca As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False,
        .AllowUserToDeleteRows = False, .RowHeadersVisible = False, .SelectionMode = DataGridViewSelectionMode.FullRowSelect,
        .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill}
    Friend WithEvents cmdChiudi As New DevExpress.XtraEditors.SimpleButton With {.Text = "Chiudi", .Dock = DockStyle.Bottom}

    Public Sub New()
        Text = "Ricerca"
        StartPosition = FormStartPosition.CenterParent
        Size = New Size(640, 480)
        Controls.Add(grdRicerca)
        Controls.Add(cmdChiudi)
        CancelButton = cmdChiudi
    End Sub

    ''' <summary>
    ''' Lists CODICE and DESCRIZIONE of Tabella, by code. Filtro is a WHERE condition written by the
    ''' caller, or "" for every row.
    ''' </summary>
    Public Sub CortruisciRicerca(ByVal Tabella As String, ByVal Filtro As String)
        On Error GoTo errLocale
        Dim rs As New ADODB.Recordset
        Dim ds As New DataSet
        Dim da As New OleDb.OleDbDataAdapter

        rs.Open("SELECT CODICE, DESCRIZIONE FROM [" & Tabella & "]" & If(Trim(Filtro) = "", "", " WHERE " & Filtro) & " ORDER BY CODICE", Base, ADODB.CursorTypeEnum.adOpenForwardOnly, ADODB.LockTypeEnum.adLockReadOnly)
        da.Fill(ds, rs, Tabella)
        grdRicerca.DataSource = ds.Tables(Tabella)
        Exit Sub
errLocale:
        Cursor.Current = Cursors.Default
        If GestioneERRORE(Err.Number, Err.Description, "CortruisciRicerca", False) <> "N" Then Resume Next
    End Sub

    Private Sub cmdChiudi_Click(sender As Object, e As EventArgs) Handles cmdChiudi.Click
        Close()
    End Sub

End Class
