' The program's shared state and small SQL helpers. It is a module of the root namespace, so its
' members are reached unqualified from every file, even where a file's own Imports hold a name
' such as DevExpress.XtraGrid.Views.Base.

Public Module basModulo

    ' The archive: Base is the connection to DatiCU2026, opened by frmStart; BaseAbaco the one to
    ' the Abaco Enterprise archive, opened by ApriDBAbaco.
    Public Base As New ADODB.Connection
    Public BaseAbaco As ADODB.Connection

    ' Full path of the archive file, its connection string, and "SQL" for LocalDB (any other
    ' value means Access).
    Public CartellaDtb As String
    Public StringaConnessioneDB As String
    Public TipoServerDB As String

    ' The current company (AB_AZIENDE.CodiceAZ) and whether it is linked to Abaco Enterprise.
    Public CodAnaAzienda As String
    Public AziendaAbaco As Boolean

    ' The print choices made in frmFitroStampa: the sort field ("" means cancelled), the group
    ' to print, and the ordinary or the synthetic model.
    Public CampoDOrdinamentoStampa As String
    Public CampoOrdinamentoDaStampare As String
    Public StampaOrdinario As Boolean

    ' The recipient row (table D) passed between frmModello and frmCU, one slot per column
    ' (frmModello.AggiungiRiga lists them).
    Public Dato(40) As Object

    ''' <summary>
    ''' The start of a DELETE statement, table name to follow: SQL servers take "DELETE FROM ",
    ''' Jet takes "DELETE * FROM ".
    ''' </summary>
    Public Function strDELETE(ByVal TipoServer As String) As String
        If TipoServer = "SQL" Then
            strDELETE = "DELETE FROM "
        Else
            strDELETE = "DELETE * FROM "
        End If
    End Function

    ''' <summary>
    ''' A date as an SQL literal in the given format: #...# for Access (the default) and '...' for
    ''' a SQL server. A missing date gives NULL.
    ''' </summary>
    Public Function DQ(ByVal Data As Object, ByVal Formato As String, ByVal TipoServer As String) As String
        If IsDBNull(Data) OrElse Data Is Nothing OrElse Trim(Data & "") = "" Then Return "NULL"

        Dim Testo As String = CDate(Data).ToString(Formato, CultureInfo.InvariantCulture)
        If UCase(TipoServer) = "ACCESS" Then
            DQ = "#" & Testo & "#"
        Else
            DQ = "'" & Testo & "'"
        End If
    End Function

    ''' <summary>
    ''' Opens BaseAbaco on the Abaco Enterprise archive: the file of the Connessione setting of
    ''' AbaAziendale, or of AbacoUI when its CartellaProgramma is set (the settings from which
    ''' ImportQuadroH_Da_Abaco takes TipoServer). False when the file is not set, not there or does
    ''' not open.
    ''' </summary>
    Public Function ApriDBAbaco() As Boolean
        Dim Programma As String = "AbaAziendale"
        If GetSetting("AbacoUI", "Costanti", "CartellaProgramma", "") <> "" Then Programma = "AbacoUI"

        Dim Archivio As String = GetSetting(Programma, "Costanti", "Connessione", "")
        If Trim(Archivio) = "" OrElse IO.File.Exists(Archivio) = False Then Return False

        BaseAbaco = New ADODB.Connection
        If UCase(GetSetting(Programma, "Costanti", "TipoServer", "ACCESS")) = "ACCESS" Then
            BaseAbaco.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Archivio & ";Persist Security Info=False;"
        Else
            BaseAbaco.ConnectionString = "Provider=SQLNCLI11;Server=(LocalDB)\MSSQLLocalDB;Trusted_Connection=yes;AttachDbFileName=" & Archivio
        End If
        Try
            BaseAbaco.Open()
        Catch ex As Exception
            Return False
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Whether the payee CodiceAna is marked in the Abaco archive's Anagrafiche (NonSoggettoCU) as
    ''' not subject to the CU. BaseAbaco is open.
    ''' </summary>
    Public Function AnaForAbacoNonSoggettoCU(ByVal CodiceAna As String) As Boolean
        Dim rs As ADODB.Recordset = BaseAbaco.Execute("SELECT NonSoggettoCU FROM Anagrafiche WHERE CodiceAna=?", CodiceAna)
        If Not rs.EOF Then
            If Not IsDBNull(rs.Fields("NonSoggettoCU").Value) Then AnaForAbacoNonSoggettoCU = rs.Fields("NonSoggettoCU").Value
        End If
        rs.Close()
    End Function

    ''' <summary>
    ''' Whether the Abaco Enterprise archive holds the company CodiceAZ (its withholding movements,
    ''' MovRA, carry the company's code): frmInputAzienda sets AziendaAbaco with it.
    ''' </summary>
    Public Function AziendaInAbaco(ByVal CodiceAZ As String) As Boolean
        If ApriDBAbaco() = False Then Return False
        Dim rs As ADODB.Recordset = BaseAbaco.Execute("SELECT COUNT(*) AS N FROM MovRA WHERE CODICEAZ=?", CodiceAZ)
        AziendaInAbaco = rs.Fields("N").Value > 0
        rs.Close()
        BaseAbaco.Close()
    End Function

End Module
