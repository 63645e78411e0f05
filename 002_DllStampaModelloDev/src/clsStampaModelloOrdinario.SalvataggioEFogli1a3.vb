' Builds a multi-page PDF model by stamping text onto template pages and joining them into one
' document. Each CreaFoglio method loads a numbered template from PathModelli and draws values
' from its string arrays at fixed positions on that template's last page. It then hands the page
' to SalvaFile, which writes it to a uniquely named file in the StrTmp folder and appends that
' file to PDFPrincipale. StampaDefinitivamente runs last: it saves PDFPrincipale to its final path
' and closes both the document and frmProg. PDFPrincipale and frmProg must therefore exist before
' any page is created and are unusable afterwards.
Imports DevExpress.Pdf
Imports System.IO

Partial Public Class clsStampaModelloOrdinario

    ''' <summary>
    ''' Accumulates every page appended by SalvaFile. StampaDefinitivamente saves it and then closes
    ''' it.
    ''' </summary>
    Private PDFPrincipale As PdfDocumentProcessor
    ''' <summary>
    ''' Folder where SalvaFile writes each page's intermediate file. StampaDefinitivamente declares
    ''' a local of the same name, which hides this field there.
    ''' </summary>
    Private StrTmp As String
    ''' <summary>
    ''' Folder holding the templates 1.pdf, 2.pdf and 3.pdf that CreaFoglio1, CreaFoglio2 and
    ''' CreaFoglio3 load.
    ''' </summary>
    Private PathModelli As String
    ''' <summary>
    ''' Progress form refreshed after each page is saved. StampaDefinitivamente closes and disposes
    ''' it, so it cannot be reused after the final save.
    ''' </summary>
    Private frmProg As frmProgresso
    ''' <summary>
    ''' Drawn as plain text on all three sheets, in the slot next to each page's last fields.
    ''' </summary>
    Private FIRMA As String
    Private FIRMAINT As String
    ''' <summary>
    ''' When True, CreaFoglio3 overwrites Dato(38), Dato(43) and Dato(44) with "1" before drawing
    ''' them.
    ''' </summary>
    Private Prova As Boolean

    ''' <summary>
    ''' Chooses the destination path, picks a free file name and writes PDFPrincipale to it. The
    ''' path is Desktop\Modello_CU_2026.pdf unless both NomeFile and CartellaDestinazioneSingoliFile
    ''' are given. In that case it is CartellaDestinazioneSingoliFile\NomeFile.pdf, where NomeFile
    ''' is given without the extension.
    ''' </summary>
    Public Sub StampaDefinitivamente(Optional ByVal NomeFile As String = "", Optional ByVal CartellaDestinazioneSingoliFile As String = "", Optional ByVal StampaSingola As Boolean = False)
        ' Unstructured handling: any runtime error jumps to ERRORE, where GestioneERRORE decides
        ' whether execution resumes.
        On Error GoTo ERRORE
        Dim DeskTopDir As String = Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory)
        Dim NumeroCopia As Integer = 1
        Dim NomeFileDaVerificare As String = ""
        Dim Cartella As String
        ' The initial value is replaced once the destination path is built. From then on this
        ' holds the base path that every numbered copy name is derived from.
        Dim StrTmp As String = NomeFile

        ' An empty NomeFile and an empty folder both fall back to the same desktop file, so
        ' passing only a name without a folder ignores that name.
        If Len(NomeFile) = 0 Then
            NomeFile = DeskTopDir & "\Modello_CU_2026.pdf"
        Else
            If CartellaDestinazioneSingoliFile = "" Then
                NomeFile = DeskTopDir & "\Modello_CU_2026.pdf"
            Else
                NomeFile = CartellaDestinazioneSingoliFile & "\" & NomeFile & ".pdf"
            End If
        End If
        StrTmp = NomeFile

        ' Never overwrites an existing file. Each candidate is rebuilt from the base path, not
        ' from the previous candidate. Example: if Modello_CU_2026.pdf and Modello_CU_2026-
        ' Copia(1).pdf both exist, the loop tries Copia(1), then Copia(2), and saves as
        ' Modello_CU_2026- Copia(2).pdf.
        Do While File.Exists(NomeFile)
            NomeFileDaVerificare = Path.GetFileName(StrTmp)
            NomeFileDaVerificare = Replace(NomeFileDaVerificare, ".pdf", "")
            Cartella = Path.GetDirectoryName(StrTmp) & "\"
            ' Replace strips every ".pdf" substring from the file name, matching case-sensitively
            ' by default. The suffix "- Copia(n).pdf" is then appended to the folder and the
            ' stripped name.
            NomeFile = Cartella & NomeFileDaVerificare & "- Copia(" & NumeroCopia & ").pdf"
            NumeroCopia += 1
        Loop
        ' After CloseDocument, PDFPrincipale holds no document, so further SalvaFile calls cannot
        ' append to it.
        PDFPrincipale.SaveDocument(NomeFile)
        PDFPrincipale.CloseDocument()

        ' The progress form is closed and disposed here, so this method must come after every
        ' CreaFoglio call, since SalvaFile refreshes frmProg.
        frmProg.Close()
        frmProg.Dispose()
        ' StampaSingola suppresses the confirmation message and the cursor reset. This lets a
        ' caller producing many single files stay silent between them.
        If StampaSingola = False Then
            MsgBox("Il file PDF è stato salvato nella cartella " & NomeFile & ".", MsgBoxStyle.Information, "Creazione file ultimata")
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
        End If
        Exit Sub

ERRORE:
        ' If GestioneERRORE returns anything other than "N", Resume Next continues with the
        ' statement after the one that failed, and the rest of the method runs. On "N", only the
        ' cursor is reset and the method ends.
        If GestioneERRORE(Err.Number, Err.Description, "DLLStampaModello - StampaDefinitivamente", False) <> "N" Then Resume Next
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
    End Sub


    ''' <summary>
    ''' Writes one finished page to a uniquely named file in the StrTmp folder, closes that page's
    ''' processor and appends the file to PDFPrincipale. Any exception is shown in a message box and
    ''' swallowed, so the calling CreaFoglio method continues and disposes its objects either way.
    ''' </summary>
    Private Sub SalvaFile(ByVal Processor As DevExpress.Pdf.PdfDocumentProcessor)
        Dim StrFile As String = ""
        Try
            ' The name comes from the current time with separators removed, so it depends on the
            ' date format and has one-second resolution. A unique suffix keeps saves made in the
            ' same second apart.
            StrFile = CType(Now, String)
            StrFile = Replace(StrFile, "/", "")
            StrFile = Replace(StrFile, "\", "")
            StrFile = Replace(StrFile, ":", "")
            StrFile = Replace(StrFile, ".", "")
            StrFile = Replace(StrFile, ".", "")
            StrFile = Replace(StrFile, " ", "")
            StrFile = Trim(StrFile) & "PDF" & "00" & System.Guid.NewGuid().ToString("N") & ".pdf"
            StrFile = StrTmp & "\" & StrFile
            ' The GUID makes a clash unlikely. If a file of that name still exists, it is deleted
            ' first, and a failed delete only shows a message before the save is attempted anyway.
            If File.Exists(StrFile) Then
                Try
                    Kill(StrFile)
                Catch ex As Exception
                    System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
                    MsgBox(ex.Message, MsgBoxStyle.Information, "SalvaFile")
                End Try
            End If
            ' The page processor must still hold its document here, so the caller must not close
            ' or dispose it before calling SalvaFile.
            Processor.SaveDocument(StrFile)
            ' Spins until the saved file is visible on disk before it is appended. The loop has no
            ' timeout.
            Do Until File.Exists(StrFile) = True
            Loop
            frmProg.Refresh()
            ' The page processor is closed before its file is appended. The caller disposes it.
            Processor.CloseDocument()
            ' The page is appended from the saved file, not from the in-memory processor, so page
            ' order in the final PDF follows the order of the CreaFoglio calls.
            PDFPrincipale.AppendDocument(StrFile)
        Catch ex As Exception
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
            MsgBox(ex.Message, MsgBoxStyle.Information, "SalvaFile")
        End Try
    End Sub


    ''' <summary>
    ''' Sets elements Da through L of DatoS to empty strings. The caller's array is changed because
    ''' arrays are reference types, even when passed ByVal. If L is past the end, the elements
    ''' before the bad index are already cleared when the exception is swallowed. If Da is greater
    ''' than L, nothing is changed.
    ''' </summary>
    Private Sub SvuotaCampi(ByVal DatoS() As String, ByVal Da As Short, ByVal L As Short)
        Try
            Dim I As Short

            For I = Da To L
                DatoS(I) = ""
            Next
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Fills elements Da through L with their own index as text. Example: Da = 3 and L = 5 give
    ''' "3", "4" and "5". Drawing such an array shows which index lands in which printed position.
    ''' </summary>
    Private Sub SvuotaCampiTest(ByVal DatoS() As String, ByVal Da As Short, ByVal L As Short)
        Try
            Dim I As Short

            For I = Da To L
                DatoS(I) = I.ToString()
            Next
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Fills the first sheet from template 1.pdf. If Dato(4) is empty, the method disposes the
    ''' processor and returns, so no page is saved or appended to PDFPrincipale. CFAZSPEZZATO is
    ''' read at indexes 1 to 16 and RCFSPEZZATO at 1 to 11, so index 0 is never printed.
    ''' </summary>
    Public Sub CreaFoglio1(ByVal Dato() As String, ByVal CFAZSPEZZATO() As String, ByVal RCFSPEZZATO() As String)
        Dim PDF1 As PdfDocumentProcessor
        Dim X As Integer
        PDF1 = New PdfDocumentProcessor
        If Len(Dato(4)) = 0 Then PDF1.Dispose() : Exit Sub
        PDF1.LoadDocument(PathModelli & "\1.pdf")
        Dim g As PdfGraphics = PDF1.CreateGraphics()
        ' Drawing targets the template's last page. Each position is given in 96-DPI units and
        ' passed through ConvertCoordinates with this page before DrawString.
        Dim lastPage As PdfPage = PDF1.Document.Pages(PDF1.Document.Pages.Count - 1)
        Dim brush As SolidBrush = Brushes.Black
        Dim textFont As Font = New Font("Lucida Console", 8, FontStyle.Regular)
        Dim p As PointF
        Dim dummy As PointF
        Dim I As Short
        p = New PointF
        dummy = New PointF

        'COD FISC
        X = 337
        ' One character per box, 14 units apart: the 16 characters go at X = 337, 351, … up to 337
        ' + 15 × 14 = 547, all on row 111.
        For I = 1 To 16

            p = New PointF(X, 111)
            dummy = ConvertCoordinates(p, lastPage, 96, 96)
            g.DrawString(CFAZSPEZZATO(I), textFont, brush, dummy)
            X = X + 14
        Next I

        p = New PointF(180, 143)
        dummy = ConvertCoordinates(p, lastPage, 96, 96)
        g.DrawString(Dato(1), textFont, brush, dummy)

        p = New PointF(355, 143)
        dummy = ConvertCoordinates(p, lastPage, 96, 96)
        g.DrawString(Dato(2), textFont, brush, dummy)

        p = New PointF(485, 143)
        dummy = ConvertCoordinates(p, lastPage, 96, 96)
        g.DrawString(Dato(3), textFont, brush, dummy)

        p = New PointF(121, 180)
        dummy = ConvertCoordinates(p, lastPage, 96, 96)
        g.DrawString(Dato(4), textFont, brush, dummy)

        p = New PointF(121, 216)
        dummy = ConvertCoordinates(p, lastPage, 96, 96)
        g.DrawString(Dato(5), textFont, brush, dummy)

        p = New PointF(360, 216)
        dummy = ConvertCoordinates(p, lastPage, 96, 96)
        g.DrawString(Dato(6), textFont, brush, dummy)

        p = New PointF(121, 254)
        dummy = ConvertCoordinates(p, lastPage, 96, 96)
        g.DrawString(Dato(7), textFont, brush, dummy)

        p = New PointF(249, 254)
        dummy = ConvertCoordinates(p, lastPage, 96, 96)
        g.DrawString(Dato(8), textFont, brush, dummy)


        p = New PointF(121, 290)
        dummy = ConvertCoordinates(p, lastPage, 96, 96)
        g.DrawString(Dato(9), textFont, brush, dummy)

        p = New PointF(339, 290)
        dummy = ConvertCoordinates(p, lastPage, 96, 96)
        g.DrawString(Dato(10), textFont, brush, dummy)

        X = 409
        ' The 11 characters of RCFSPEZZATO share row 290 with Dato(9) and Dato(10), running from X
        ' = 409 to 409 + 10 × 14 = 549.
        For I = 1 To 11

            p = New PointF(X, 290)
            dummy = ConvertCoordinates(p, lastPage, 96, 96)
            g.DrawString(RCFSPEZZATO(I), textFont, brush, dummy)
            X = X + 14
        Next I

        p = New PointF(58, 323)
        dummy = ConvertCoordinates(p, lastPage, 96, 96)
        ' Dato(22) goes through DaBooleanAX before drawing, as does Dato(15) further down. The
        ' other Dato entries on this sheet are drawn as given.
        g.DrawString(DaBooleanAX(Dato(22)), textFont, brush, dummy)

        p = New PointF(121, 324)
        dummy = ConvertCoordinates(p, lastPage, 96, 96)
        g.DrawString(Dato(12), textFont, brush, dummy)

        p = New PointF(358, 324)
        dummy = ConvertCoordinates(p, lastPage, 96, 96)
        g.DrawString(Dato(13), textFont, brush, dummy)

        p = New PointF(135, 361)
        dummy = ConvertCoordinates(p, lastPage, 96, 96)
        g.DrawString(Dato(14), textFont, brush, dummy)

        p = New PointF(260, 361)
        dummy = ConvertCoordinates(p, lastPage, 96, 96)
        g.DrawString(DaBooleanAX(Dato(15)), textFont, brush, dummy)

        p = New PointF(377, 361)
        dummy = ConvertCoordinates(p, lastPage, 96, 96)
        g.DrawString(FIRMA, textFont, brush, dummy)

        p = New PointF(222, 394)
        dummy = ConvertCoordinates(p, lastPage, 96, 96)
        g.DrawString(Dato(17), textFont, brush, dummy)

        p = New PointF(550, 419)
        dummy = ConvertCoordinates(p, lastPage, 96, 96)
        g.DrawString(Dato(18), textFont, brush, dummy)

        p = New PointF(178, 445)
        dummy = ConvertCoordinates(p, lastPage, 96, 96)
        g.DrawString(Dato(19), textFont, brush, dummy)

        p = New PointF(200, 445)
        dummy = ConvertCoordinates(p, lastPage, 96, 96)
        g.DrawString(Dato(20), textFont, brush, dummy)

        p = New PointF(230, 445)
        dummy = ConvertCoordinates(p, lastPage, 96, 96)
        g.DrawString(Dato(21), textFont, brush, dummy)

        p = New PointF(377, 445)
        dummy = ConvertCoordinates(p, lastPage, 96, 96)
        g.DrawString(FIRMAINT, textFont, brush, dummy)


        ' The drawn content becomes part of the page only once it is added to the foreground. This
        ' must happen before SalvaFile saves the processor.
        g.AddToPageForeground(lastPage)


        ' SalvaFile closes PDF1's document, so the graphics, the font and the processor are only
        ' disposed after it returns.
        SalvaFile(PDF1)
        g.Dispose()
        textFont.Dispose()
        PDF1.Dispose()
    End Sub

    ''' <summary>
    ''' Fills the second sheet from template 2.pdf. Unlike CreaFoglio1 it has no empty-field check,
    ''' so a page is always appended. Dato is read at indexes 1 to 9 and CFAZSPEZZATO at 1 to 16.
    ''' </summary>
    Public Sub CreaFoglio2(ByVal Dato() As String, ByVal CFAZSPEZZATO() As String)
        Dim PDF2 As PdfDocumentProcessor
        Dim X As Integer
        PDF2 = New PdfDocumentProcessor
        PDF2.LoadDocument(PathModelli & "\2.pdf")
        Dim g As PdfGraphics = PDF2.CreateGraphics()
        Dim lastPage As PdfPage = PDF2.Document.Pages(PDF2.Document.Pages.Count - 1)
        Dim brush As SolidBrush = Brushes.Black
        Dim textFont As Font = New Font("Lucida Console", 8, FontStyle.Regular)
        Dim p As PointF
        Dim dummy As PointF
        Dim I As Integer
        p = New PointF
        dummy = New PointF

        'COD FISC
        X = 120
        ' Same 14-unit spacing as on the first sheet, but starting at X = 120 on row 158, so the
        ' last character lands at 120 + 15 × 14 = 330.
        For I = 1 To 16

            p = New PointF(X, 158)
            dummy = ConvertCoordinates(p, lastPage, 96, 96)
            g.DrawString(CFAZSPEZZATO(I), textFont, brush, dummy)
            X = X + 14
        Next I


        p = New PointF(120, 193)
        dummy = ConvertCoordinates(p, lastPage, 96, 96)
        g.DrawString(Dato(1), textFont, brush, dummy)

        p = New PointF(280, 193)
        dummy = ConvertCoordinates(p, lastPage, 96, 96)
        g.DrawString(Dato(2), textFont, brush, dummy)

        p = New PointF(255, 266)
        dummy = ConvertCoordinates(p, lastPage, 96, 96)
        g.DrawString(Dato(3), textFont, brush, dummy)

        p = New PointF(480, 266)
        dummy = ConvertCoordinates(p, lastPage, 96, 96)
        g.DrawString(Dato(4), textFont, brush, dummy)

        p = New PointF(294, 325)
        dummy = ConvertCoordinates(p, lastPage, 96, 96)
        g.DrawString(Dato(5), textFont, brush, dummy)

        p = New PointF(488, 325)
        dummy = ConvertCoordinates(p, lastPage, 96, 96)
        g.DrawString(Dato(6), textFont, brush, dummy)

        p = New PointF(120, 360)
        dummy = ConvertCoordinates(p, lastPage, 96, 96)
        g.DrawString(Dato(7), textFont, brush, dummy)

        p = New PointF(281, 360)
        dummy = ConvertCoordinates(p, lastPage, 96, 96)
        g.DrawString(Dato(8), textFont, brush, dummy)

        p = New PointF(363, 432)
        dummy = ConvertCoordinates(p, lastPage, 96, 96)
        g.DrawString(Dato(9), textFont, brush, dummy)

        p = New PointF(375, 428)
        dummy = ConvertCoordinates(p, lastPage, 96, 96)
        g.DrawString(FIRMA, textFont, brush, dummy)

        ' Everything drawn above is applied in one step before the page is saved. Nothing drawn
        ' after this call would appear in the saved file.
        g.AddToPageForeground(lastPage)


        SalvaFile(PDF2)
        g.Dispose()
        textFont.Dispose()
        PDF2.Dispose()
    End Sub

    ''' <summary>
    ''' Fills the third sheet from template 3.pdf using Dato indexes 1 to 44, so the array must have
    ''' at least 45 elements. The fields are drawn in page order rather than index order: Dato(43)
    ''' comes between Dato(36) and Dato(37), and Dato(38) comes after Dato(37). Dato(22), Dato(23),
    ''' Dato(24), Dato(38), Dato(43) and Dato(44) go through DaBooleanAX. The rest are drawn as
    ''' given.
    ''' </summary>
    Public Sub CreaFoglio3(ByVal Dato() As String)
        Dim PDF3 As PdfDocumentProcessor
        PDF3 = New PdfDocumentProcessor
        PDF3.LoadDocument(PathModelli & "\3.pdf")
        Dim g As PdfGraphics = PDF3.CreateGraphics()
        Dim lastPage As PdfPage = PDF3.Document.Pages(PDF3.Document.Pages.Count - 1)
        Dim brush As SolidBrush = Brushes.Black
        Dim textFont As Font = New Font("Lucida Console", 8, FontStyle.Regular)
        Dim p As PointF
        Dim dummy As PointF
        p = New PointF
        dummy = New PointF

        'DATA PRESEN
        p = New PointF(477, 73)
        dummy = ConvertCoordinates(p, lastPage, 96, 96)
        ' The top field takes AnnoModelloStampa, not an element of Dato.
        g.DrawString(AnnoModelloStampa, textFont, brush, dummy)
        'CONTRIB
        p = New PointF(125, 155)
        dummy = ConvertCoordinates(p, lastPage, 96, 96)
        g.DrawString(Dato(1), textFont, brush, dummy)
        'CONTRIBuno
        p = New PointF(269, 155)
        dummy = ConvertCoordinates(p, lastPage, 96, 96)
        g.DrawString(Dato(2), textFont, brush, dummy)
        'CONTRIBdue
        p = New PointF(442, 155)
        dummy = ConvertCoordinates(p, lastPage, 96, 96)
        g.DrawString(Dato(3), textFont, brush, dummy)
        'COGNOME
        p = New PointF(125, 191)
        dummy = ConvertCoordinates(p, lastPage, 96, 96)
        g.DrawString(Dato(4), textFont, brush, dummy)
        'NOME
        p = New PointF(320, 191)
        dummy = ConvertCoordinates(p, lastPage, 96, 96)
        g.DrawString(Dato(5), textFont, brush, dummy)
        'SESSO
        p = New PointF(355, 191)
        dummy = ConvertCoordinates(p, lastPage, 96, 96)
        g.DrawString(Dato(6), textFont, brush, dummy)
        'DATA NASC
        p = New PointF(399, 191)
        dummy = ConvertCoordinates(p, lastPage, 96, 96)
        g.DrawString(Dato(7), textFont, brush, dummy)

        'COMUNE NASCITA
        p = New PointF(125, 227)
        dummy = ConvertCoordinates(p, lastPage, 96, 96)
        g.DrawString(Dato(8), textFont, brush, dummy)
        'NASC ESTERO
        p = New PointF(269, 227)
        dummy = ConvertCoordinates(p, lastPage, 96, 96)
        g.DrawString(Dato(9), textFont, brush, dummy)
        'COMUNE
        p = New PointF(470, 226)
        dummy = ConvertCoordinates(p, lastPage, 96, 96)
        g.DrawString(Dato(10), textFont, brush, dummy)
        'PROV
        p = New PointF(521, 226)
        dummy = ConvertCoordinates(p, lastPage, 96, 96)
        g.DrawString(Dato(11), textFont, brush, dummy)
        'COMUNE
        p = New PointF(125, 262)
        dummy = ConvertCoordinates(p, lastPage, 96, 96)
        g.DrawString(Dato(12), textFont, brush, dummy)
        'COMUNE
        p = New PointF(125, 299)
        dummy = ConvertCoordinates(p, lastPage, 96, 96)
        g.DrawString(Dato(13), textFont, brush, dummy)
        'NASC ESTERO
        p = New PointF(269, 299)
        dummy = ConvertCoordinates(p, lastPage, 96, 96)
        g.DrawString(Dato(14), textFont, brush, dummy)
        'PROVINCIA
        p = New PointF(442, 299)
        dummy = ConvertCoordinates(p, lastPage, 96, 96)
        g.DrawString(Dato(15), textFont, brush, dummy)
        'TIPO
        p = New PointF(125, 335)
        dummy = ConvertCoordinates(p, lastPage, 96, 96)
        g.DrawString(Dato(16), textFont, brush, dummy)
        'VIA
        p = New PointF(147, 335)
        dummy = ConvertCoordinates(p, lastPage, 96, 96)
        g.DrawString(Dato(17), textFont, brush, dummy)
        'NUM
        p = New PointF(172, 335)
        dummy = ConvertCoordinates(p, lastPage, 96, 96)
        g.DrawString(Dato(18), textFont, brush, dummy)

        'FRAZ
        p = New PointF(192, 335)
        dummy = ConvertCoordinates(p, lastPage, 96, 96)
        g.DrawString(Dato(19), textFont, brush, dummy)
        'COMUNE RESIDENZA
        p = New PointF(239, 335)
        dummy = ConvertCoordinates(p, lastPage, 96, 96)
        g.DrawString(Dato(20), textFont, brush, dummy)

        'PROV
        p = New PointF(363, 335)
        dummy = ConvertCoordinates(p, lastPage, 96, 96)
        g.DrawString(Dato(21), textFont, brush, dummy)
        'TIPO INVALIDITA
        p = New PointF(406, 335)
        dummy = ConvertCoordinates(p, lastPage, 96, 96)
        g.DrawString(DaBooleanAX(Dato(22)), textFont, brush, dummy)

        'PROV
        p = New PointF(442, 335)
        dummy = ConvertCoordinates(p, lastPage, 96, 96)
        g.DrawString(DaBooleanAX(Dato(23)), textFont, brush, dummy)
        'NUMerico
        p = New PointF(485, 335)
        dummy = ConvertCoordinates(p, lastPage, 96, 96)
        g.DrawString(DaBooleanAX(Dato(24)), textFont, brush, dummy)
        'percento
        p = New PointF(521, 334)
        dummy = ConvertCoordinates(p, lastPage, 96, 96)
        g.DrawString(Dato(25), textFont, brush, dummy)
        'TELEFONO
        p = New PointF(125, 371)
        dummy = ConvertCoordinates(p, lastPage, 96, 96)
        g.DrawString(Dato(26), textFont, brush, dummy)
        'prefisso
        p = New PointF(435, 371)
        dummy = ConvertCoordinates(p, lastPage, 96, 96)
        g.DrawString(Dato(27), textFont, brush, dummy)
        'num telefono
        p = New PointF(470, 370)
        dummy = ConvertCoordinates(p, lastPage, 96, 96)
        g.DrawString(Dato(28), textFont, brush, dummy)
        'interno
        p = New PointF(521, 370)
        dummy = ConvertCoordinates(p, lastPage, 96, 96)
        g.DrawString(Dato(29), textFont, brush, dummy)

        'SECONDARIO
        p = New PointF(125, 407)
        dummy = ConvertCoordinates(p, lastPage, 96, 96)
        g.DrawString(Dato(30), textFont, brush, dummy)
        'prefisso
        p = New PointF(435, 407)
        dummy = ConvertCoordinates(p, lastPage, 96, 96)
        g.DrawString(Dato(31), textFont, brush, dummy)
        'num telefono
        p = New PointF(470, 406)
        dummy = ConvertCoordinates(p, lastPage, 96, 96)
        g.DrawString(Dato(32), textFont, brush, dummy)
        'interno
        p = New PointF(521, 406)
        dummy = ConvertCoordinates(p, lastPage, 96, 96)
        g.DrawString(Dato(33), textFont, brush, dummy)

        'EMAIL
        p = New PointF(125, 443)
        dummy = ConvertCoordinates(p, lastPage, 96, 96)
        g.DrawString(Dato(34), textFont, brush, dummy)

        'comunale
        p = New PointF(125, 479)
        dummy = ConvertCoordinates(p, lastPage, 96, 96)
        g.DrawString(Dato(35), textFont, brush, dummy)
        'min
        p = New PointF(262, 479)
        dummy = ConvertCoordinates(p, lastPage, 96, 96)
        g.DrawString(Dato(36), textFont, brush, dummy)

        'dato 43
        If Prova = True Then
            ' With Prova set, this element is overwritten in the caller's array before drawing,
            ' not just on the page, and it stays "1" after the method returns. The same applies to
            ' Dato(38) and Dato(44) below.
            Dato(43) = "1"
        End If
        p = New PointF(536, 479)
        dummy = ConvertCoordinates(p, lastPage, 96, 96)
        g.DrawString(DaBooleanAX(Dato(43)), textFont, brush, dummy)

        'provinciale
        p = New PointF(125, 515)
        dummy = ConvertCoordinates(p, lastPage, 96, 96)
        g.DrawString(Dato(37), textFont, brush, dummy)
        'dato 38
        If Prova = True Then
            Dato(38) = "1"
        End If
        p = New PointF(465, 515)
        dummy = ConvertCoordinates(p, lastPage, 96, 96)
        g.DrawString(DaBooleanAX(Dato(38)), textFont, brush, dummy)
        'regionale
        p = New PointF(479, 515)
        dummy = ConvertCoordinates(p, lastPage, 96, 96)
        g.DrawString(Dato(39), textFont, brush, dummy)
        'dato 44
        If Prova = True Then
            Dato(44) = "1"
        End If
        p = New PointF(536, 515)
        dummy = ConvertCoordinates(p, lastPage, 96, 96)
        g.DrawString(DaBooleanAX(Dato(44)), textFont, brush, dummy)

        'QUALIFICA
        p = New PointF(132, 557)
        dummy = ConvertCoordinates(p, lastPage, 96, 96)
        g.DrawString(Dato(40), textFont, brush, dummy)
        'CCNL
        p = New PointF(154, 557)
        dummy = ConvertCoordinates(p, lastPage, 96, 96)
        g.DrawString(Dato(41), textFont, brush, dummy)
        'LAVORA ALL ESTERO
        p = New PointF(177, 557)
        dummy = ConvertCoordinates(p, lastPage, 96, 96)
        g.DrawString(Dato(42), textFont, brush, dummy)
        'FIRMA
        p = New PointF(228, 555)
        dummy = ConvertCoordinates(p, lastPage, 96, 96)
        g.DrawString(FIRMA, textFont, brush, dummy)


        g.AddToPageForeground(lastPage)


        ' As in the other sheets, the foreground is added before saving. Disposal follows
        ' SalvaFile, which closes the document.
        SalvaFile(PDF3)
        g.Dispose()
        textFont.Dispose()
        PDF3.Dispose()
    End Sub


End Class
