''' <summary>
''' Prints a declaration built by CreaDichiarazione through the ordinary and synthetic print
''' classes, then reads the PDF back to check the number of pages and where values land. Each print
''' test opens its own connection on the returned string, updates rows, closes it, and then calls
''' IniziaStampa followed by StampaDefinitivamente inside RispostaMessaggi, which records any
''' message boxes. The remaining tests check that IniziaStampa fails without templates and check the
''' formatting helpers.
''' </summary>
Public Class StampaTest

    ''' <summary>
    ''' Page numbers are 1-based. Text joins the page's letters, so a value can match even inside
    ''' longer text.
    ''' </summary>
    Private Shared Function Testo(ByVal Pdf As PdfDocument, ByVal Pagina As Integer) As String
        Return Pdf.GetPage(Pagina).Text
    End Function

    ''' <summary>
    ''' Returns the page's separate words. Assert.Contains on the array needs an exact word, which
    ''' shows that a value sits in its own box.
    ''' </summary>
    Private Shared Function Parole(ByVal Pdf As PdfDocument, ByVal Pagina As Integer) As String()
        Return Pdf.GetPage(Pagina).GetWords().Select(Function(w) w.Text).ToArray()
    End Function

    ''' <summary>Rows 604 and 605 of recipient 1's dependants: F code, CF, months and percentage.</summary>
    Private Shared Sub FamiliariRighe604E605(ByVal Base As ADODB.Connection)
        ' Having no WHERE clause, this sets the values on every G2 row. Row 605 gets no
        ' percentage.
        Base.Execute("UPDATE G2 SET DB604001=?, DB604005=?, DB604006=?, DB604A07=?, DB605001=?, DB605005=?, DB605006=?",
                     "F", "RSSLCU10A41H501Z", 11, 50D, "F", "RSSPLA12A01H501K", 9)
    End Sub

    ''' <summary>Row 604 keeps its months and percentage, and row 605 prints whole.</summary>
    Private Shared Sub AssertFamiliari(ByVal Pdf As PdfDocument, ByVal Pagina As Integer)
        Dim Griglia As String() = Parole(Pdf, Pagina)
        Assert.Contains("RSSLCU10A41H501Z", Griglia)
        ' As a whole word, "11" cannot be satisfied by a digit run inside another number.
        Assert.Contains("11", Griglia)
        Assert.Contains("50", Griglia)
        Assert.Contains("RSSPLA12A01H501K", Griglia)
        Assert.Contains("9", Griglia)
    End Sub

    <Fact>
    Public Sub StampaOrdinarioSulDesktop()
        Dim Stringa As String = CreaDichiarazione()
        Dim Base As New ADODB.Connection With {.ConnectionString = Stringa}
        Base.Open()
        Base.Execute("UPDATE G3 SET DC001078=?, DC001081=?", 123.45D, "ABC123")
        Base.Execute("UPDATE G1 SET DB001442=?, DB001456=?, DB001458=?", 333.33D, 111.11D, 45D)
        FamiliariRighe604E605(Base)
        Base.Close()
        Dim Desktop As String = NuovaCartella()
        ' Points the desktop folder at a new empty folder, because the ordinary print with an
        ' empty folder argument is expected to write there.
        Environment.SetEnvironmentVariable("XDG_DESKTOP_DIR", Desktop)
        Dim Stampa As New clsStampaModelloOrdinario
        Using Risposte As New RispostaMessaggi
            ' Sorting by COGNOME puts BIANCHI on page 3, before ROSSI on page 4.
            Assert.True(Stampa.IniziaStampa(Modelli("Ordinario"), "1", Stringa, "AZ1", 0, "COGNOME", ""))
            Stampa.StampaDefinitivamente("", "", False)
            Assert.Equal({"Creazione file ultimata"}, Risposte.Titoli)
        End Using
        Using Pdf As PdfDocument = PdfDocument.Open(Path.Combine(Desktop, "Modello_CU_2026.pdf"))
            ' Frontispiece, CT, BIANCHI, ROSSI with 10 G pages, one H and one L.
            Assert.Equal(16, Pdf.NumberOfPages)
            Assert.Contains("ALFA SRL", Testo(Pdf, 1))
            Assert.Contains("3331234567", Testo(Pdf, 2))
            Assert.Contains("BIANCHI", Testo(Pdf, 3))
            Assert.Contains("ROSSI", Testo(Pdf, 4))
            Assert.Contains("30000,50", Testo(Pdf, 5))
            ' The template's page 6: fields 442 and 456 keep their own amounts.
            Assert.Contains("333,33", Testo(Pdf, 7))
            Assert.Contains("111,11", Testo(Pdf, 7))
            ' The template's page 8: the dependants' grid.
            AssertFamiliari(Pdf, 9)
            Assert.Contains("RSSMRA80A01H501U", Testo(Pdf, 15))
            ' The template's page 10: G3 fields DC001078 and DC001081, each in its own place.
            Assert.Contains("ABC123", Testo(Pdf, 11))
            ' Two parts after Split mean that "123,45" appears exactly once on the page.
            Assert.Equal(2, Split(Testo(Pdf, 11), "123,45").Length)
            Assert.Contains("1500", Testo(Pdf, 16))
        End Using
    End Sub

    <Fact>
    Public Sub StampaSinteticoDiUnPercipienteInCartella()
        Dim Stringa As String = CreaDichiarazione()
        Dim Base As New ADODB.Connection With {.ConnectionString = Stringa}
        Base.Open()
        Base.Execute("UPDATE G2 SET DB001536=?, DB001537=?", 250D, "VRDGPP70A01F205X")
        FamiliariRighe604E605(Base)
        Base.Close()
        Dim Cartella As String = NuovaCartella()
        Dim Stampa As New clsStampaModelloSintetico
        Using Risposte As New RispostaMessaggi
            Assert.True(Stampa.IniziaStampa(Modelli("Sintetico"), "1", Stringa, "AZ1", 1, "CF", ""))
            ' Prints only the recipient with this CF into the given folder, naming the file after
            ' the CF.
            Stampa.StampaDefinitivamente("RSSMRA80A01H501U", Cartella, True)
            ' This path is expected to show no message box at all.
            Assert.Empty(Risposte.Titoli)
        End Using
        Using Pdf As PdfDocument = PdfDocument.Open(Path.Combine(Cartella, "RSSMRA80A01H501U.pdf"))
            ' Page 1, the six pages of the G module, H and L: with an H row, pages 10 and 11 are left out.
            Assert.Equal(9, Pdf.NumberOfPages)
            Assert.Contains("ROSSI", Testo(Pdf, 1))
            ' The text of every page is joined, so the other recipient must appear nowhere in the
            ' file.
            Assert.DoesNotContain("BIANCHI", String.Join("", Pdf.GetPages().Select(Function(p) p.Text)))
            Assert.Contains("30000,50", Testo(Pdf, 2))
            ' Fields 536 and 537 on one row, each in its own box.
            Assert.Contains("250,00", Parole(Pdf, 3))
            Assert.Contains("VRDGPP70A01F205X", Parole(Pdf, 3))
            AssertFamiliari(Pdf, 4)
            Assert.Contains("RSSMRA80A01H501U", Testo(Pdf, 6))
        End Using
    End Sub

    <Fact>
    Public Sub SenzaModelliIniziaStampaRestituisceFalse()
        Dim Stringa As String = CreaDichiarazione()
        Dim Vuota As String = NuovaCartella()
        ' An empty template folder must make both print classes return False.
        Assert.False(New clsStampaModelloOrdinario().IniziaStampa(Vuota, "1", Stringa, "AZ1", 0, "CF", ""))
        Assert.False(New clsStampaModelloSintetico().IniziaStampa(Vuota, "1", Stringa, "AZ1", 0, "CF", ""))
    End Sub

    <Fact>
    Public Sub ImportiADestraEFlagComeX()
        ' "1234,5" gets two decimals, "1234,50" (7 characters), and is padded with 3 spaces to
        ' width 10. Zero and empty give "".
        Assert.Equal("   1234,50", BasCostanti.FormattaADestra("1234,5", 10, 2))
        Assert.Equal("", BasCostanti.FormattaADestra("0", 10, 2))
        Assert.Equal("", BasCostanti.FormattaADestra("", 10, 2))
        ' Both "True" and "1" map to "X"; "False" and "0" give "".
        Assert.Equal("X", BasCostanti.DaBooleanAX("True"))
        Assert.Equal("X", BasCostanti.DaBooleanAX("1"))
        Assert.Equal("", BasCostanti.DaBooleanAX("False"))
        Assert.Equal("", BasCostanti.DaBooleanAX("0"))
    End Sub

End Class
