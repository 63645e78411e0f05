Partial Public Class clsStampaModelloSintetico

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
    Private PDFPrincipale As PdfDocumentProcessor
    Private StrTmp As String
    Private frmProg As frmProgresso
    Private FIRMA As String = ""

    ''' <summary>
    ''' Opens Base on the archive named by the connection string the program passes.
    ''' </summary>
    Private Sub ApriDataBase(ByVal StringaConnessione As String)
        Base = New ADODB.Connection
        Base.ConnectionString = StringaConnessione
        Base.Open()
    End Sub

    ''' <summary>
    ''' True when the templates 1.pdf to 11.pdf are all in Path. Also points StrTmp, where
    ''' SalvaFile writes each page, at the machine's temporary folder, and sizes CFSPEZZATO for
    ''' the 16 characters of the recipient's tax code (slots 1 to 16).
    ''' </summary>
    Private Function ControllaEsistenzaModelli(ByVal Path As String) As Boolean
        StrTmp = IO.Path.GetTempPath().TrimEnd("\"c, "/"c)
        ReDim CFSPEZZATO(16)
        For I As Integer = 1 To 11
            If Not File.Exists(Path & "\" & I & ".pdf") Then Return False
        Next
        Return True
    End Function

    ''' <summary>
    ''' Saves the built document to the Desktop as Modello_CU_2026.pdf or, for a single
    ''' certificate, to CartellaDestinazioneSingoliFile\NomeFile.pdf, adding "- Copia(n)" while
    ''' the name is taken, then closes the progress form. Only a full print shows where the file
    ''' went.
    ''' </summary>
    Public Sub StampaDefinitivamente(Optional ByVal NomeFile As String = "", Optional ByVal CartellaDestinazioneSingoliFile As String = "", Optional ByVal StampaSingola As Boolean = False)
        On Error GoTo ERRORE
        Dim DeskTopDir As String = Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory)
        Dim NumeroCopia As Integer = 1
        Dim NomeFileDaVerificare As String = ""
        Dim Cartella As String
        Dim NomeBase As String

        If Len(NomeFile) = 0 Or CartellaDestinazioneSingoliFile = "" Then
            NomeFile = DeskTopDir & "\Modello_CU_2026.pdf"
        Else
            NomeFile = CartellaDestinazioneSingoliFile & "\" & NomeFile & ".pdf"
        End If
        NomeBase = NomeFile

        Do While File.Exists(NomeFile)
            NomeFileDaVerificare = Replace(Path.GetFileName(NomeBase), ".pdf", "")
            Cartella = Path.GetDirectoryName(NomeBase) & "\"
            NomeFile = Cartella & NomeFileDaVerificare & "- Copia(" & NumeroCopia & ").pdf"
            NumeroCopia += 1
        Loop
        PDFPrincipale.SaveDocument(NomeFile)
        PDFPrincipale.CloseDocument()

        frmProg.Close()
        frmProg.Dispose()
        If StampaSingola = False Then
            MsgBox("Il file PDF è stato salvato nella cartella " & NomeFile & ".", MsgBoxStyle.Information, "Creazione file ultimata")
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
        End If
        Exit Sub

ERRORE:
        If GestioneERRORE(Err.Number, Err.Description, "DLLStampaModello - StampaDefinitivamente", False) <> "N" Then Resume Next
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
    End Sub

    ''' <summary>
    ''' Saves one filled page to a temporary file in StrTmp and appends it to PDFPrincipale, so
    ''' pages end up in call order.
    ''' </summary>
    Private Sub SalvaFile(ByVal Processor As PdfDocumentProcessor)
        Dim StrFile As String = ""
        Try
            StrFile = CType(Now, String)
            StrFile = Replace(StrFile, "/", "")
            StrFile = Replace(StrFile, "\", "")
            StrFile = Replace(StrFile, ":", "")
            StrFile = Replace(StrFile, ".", "")
            StrFile = Replace(StrFile, " ", "")
            StrFile = StrTmp & "\" & Trim(StrFile) & "PDF00" & System.Guid.NewGuid().ToString("N") & ".pdf"
            If File.Exists(StrFile) Then
                Try
                    Kill(StrFile)
                Catch ex As Exception
                    System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
                    MsgBox(ex.Message, MsgBoxStyle.Information, "SalvaFile")
                End Try
            End If
            Processor.SaveDocument(StrFile)
            Do Until File.Exists(StrFile) = True
            Loop
            frmProg.Refresh()
            Processor.CloseDocument()
            PDFPrincipale.AppendDocument(StrFile)
        Catch ex As Exception
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
            MsgBox(ex.Message, MsgBoxStyle.Information, "SalvaFile")
        End Try
    End Sub

    ''' <summary>Sets entries Da to L of DatoS to empty; an index past the end ends the loop.</summary>
    Private Sub SvuotaCampi(ByVal DatoS() As String, ByVal Da As Short, ByVal L As Short)
        Try
            For I As Short = Da To L
                DatoS(I) = ""
            Next
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>Writes each entry's own index into it (test print), e.g. DatoS(7) = "7".</summary>
    Private Sub SvuotaCampiTest(ByVal DatoS() As String, ByVal Da As Short, ByVal L As Short)
        Try
            For I As Short = Da To L
                DatoS(I) = I.ToString()
            Next
        Catch ex As Exception
        End Try
    End Sub

End Class
