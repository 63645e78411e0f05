Imports System.Globalization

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
    ''' Not yet working: it is to open BaseAbaco on the Abaco Enterprise archive. Until then it
    ''' reports the archive as not found.
    ''' </summary>
    Public Function ApriDBAbaco() As Boolean
        ApriDBAbaco = False
    End Function

    ''' <summary>
    ''' Not yet working: it is to tell whether an Abaco payee stays out of the CU. Until then
    ''' every payee is imported.
    ''' </summary>
    Public Function AnaForAbacoNonSoggettoCU(ByVal CodiceAna As String) As Boolean
        AnaForAbacoNonSoggettoCU = False
    End Function

End Module
