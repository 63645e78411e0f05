' Stand-in for DevExpress.Pdf.PdfDocumentProcessor, PdfDocument and PdfPage, handing on to PDFsharp:
' load a template, save, close, and append every page of a saved file to this document.


Namespace DevExpress.Pdf

    Public Class PdfDocumentProcessor
        Implements IDisposable

        Private Doc As PdfSharp.Pdf.PdfDocument
        Private _Document As PdfDocument

        Public ReadOnly Property Document As PdfDocument
            Get
                Return _Document
            End Get
        End Property

        Public Sub LoadDocument(ByVal path As String)
            Apri(PdfReader.Open(path, PdfDocumentOpenMode.Modify))
        End Sub

        Public Function CreateGraphics() As PdfGraphics
            Return New PdfGraphics
        End Function

        Public Sub SaveDocument(ByVal path As String)
            Doc.Save(path)
        End Sub

        Public Sub CloseDocument()
            Doc = Nothing
            _Document = Nothing
        End Sub

        ''' <summary>
        ''' Appends every page of the file, read at once. The first call on a processor with no
        ''' document starts an empty one.
        ''' </summary>
        Public Sub AppendDocument(ByVal path As String)
            If Doc Is Nothing Then Apri(New PdfSharp.Pdf.PdfDocument)
            Dim Origine As PdfSharp.Pdf.PdfDocument = PdfReader.Open(path, PdfDocumentOpenMode.Import)
            For Each Pagina As PdfSharp.Pdf.PdfPage In Origine.Pages
                _Document.Pages.Add(New PdfPage(Doc.AddPage(Pagina)))
            Next
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            CloseDocument()
        End Sub

        Private Sub Apri(ByVal Documento As PdfSharp.Pdf.PdfDocument)
            Doc = Documento
            _Document = New PdfDocument
            For Each Pagina As PdfSharp.Pdf.PdfPage In Doc.Pages
                _Document.Pages.Add(New PdfPage(Pagina))
            Next
        End Sub

    End Class

    Public Class PdfDocument
        Public ReadOnly Property Pages As IList(Of PdfPage) = New List(Of PdfPage)
    End Class

    Public Class PdfPage
        Friend ReadOnly Pagina As PdfSharp.Pdf.PdfPage

        Friend Sub New(ByVal Pagina As PdfSharp.Pdf.PdfPage)
            Me.Pagina = Pagina
        End Sub
    End Class

End Namespace
