Partial Public Class clsStampaModelloOrdinario

    Private Base As ADODB.Connection
    Private IDs As String
    Private FiltroSingoloprogessivo As String = ""
    Private CFAZ(16) As String
    Private CFAZINTERO As String = ""
    Private DENOMINAZIONEAZ As String = ""
    Private NOMEAZ As String = ""
    Private TELAZ As String = ""
    Private EMAILAZ As String = ""
    Private CFINTERMEDIARIO As String = ""
    Private CFSPEZZATO(16) As String

    ''' <summary>
    ''' Opens Base on the archive named by the connection string the program passes.
    ''' </summary>
    Private Sub ApriDataBase(ByVal StringaConnessione As String)
        Base = New ADODB.Connection
        Base.ConnectionString = StringaConnessione
        Base.Open()
    End Sub

    ''' <summary>
    ''' True when the templates 1.pdf to 15.pdf are all in Path. Also points StrTmp, where
    ''' SalvaFile writes each page, at the machine's temporary folder.
    ''' </summary>
    Private Function ControllaEsistenzaModelli(ByVal Path As String) As Boolean
        StrTmp = IO.Path.GetTempPath().TrimEnd("\"c, "/"c)
        For I As Integer = 1 To 15
            If Not File.Exists(Path & "\" & I & ".pdf") Then Return False
        Next
        Return True
    End Function

End Class
