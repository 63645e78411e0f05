Public Class StampaTest

    Private Shared Function Testo(ByVal Pdf As PdfDocument, ByVal Pagina As Integer) As String
        Return Pdf.GetPage(Pagina).Text
    End Function

    <Fact>
    Public Sub StampaOrdinarioSulDesktop()
        Dim Stringa As String = CreaDichiarazione()
        Dim Base As New ADODB.Connection With {.ConnectionString = Stringa}
        Base.Open()
        Base.Execute("UPDATE G3 SET DC001078=?, DC001081=?", 123.45D, "ABC123")
        Base.Execute("UPDATE G1 SET DB001442=?, DB001456=?, DB001458=?", 333.33D, 111.11D, 45D)
        Base.Close()
        Dim Desktop As String = NuovaCartella()
        Environment.SetEnvironmentVariable("XDG_DESKTOP_DIR", Desktop)
        Dim Stampa As New clsStampaModelloOrdinario
        Using Risposte As New RispostaMessaggi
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
            Assert.Contains("RSSMRA80A01H501U", Testo(Pdf, 15))
            ' The template's page 10: G3 fields DC001078 and DC001081, each in its own place.
            Assert.Contains("ABC123", Testo(Pdf, 11))
            Assert.Equal(2, Split(Testo(Pdf, 11), "123,45").Length)
            Assert.Contains("1500", Testo(Pdf, 16))
        End Using
    End Sub

    <Fact>
    Public Sub StampaSinteticoDiUnPercipienteInCartella()
        Dim Stringa As String = CreaDichiarazione()
        Dim Cartella As String = NuovaCartella()
        Dim Stampa As New clsStampaModelloSintetico
        Using Risposte As New RispostaMessaggi
            Assert.True(Stampa.IniziaStampa(Modelli("Sintetico"), "1", Stringa, "AZ1", 1, "CF", ""))
            Stampa.StampaDefinitivamente("RSSMRA80A01H501U", Cartella, True)
            Assert.Empty(Risposte.Titoli)
        End Using
        Using Pdf As PdfDocument = PdfDocument.Open(Path.Combine(Cartella, "RSSMRA80A01H501U.pdf"))
            ' Page 1, the six pages of the G module, H and L: with an H row, pages 10 and 11 are left out.
            Assert.Equal(9, Pdf.NumberOfPages)
            Assert.Contains("ROSSI", Testo(Pdf, 1))
            Assert.DoesNotContain("BIANCHI", String.Join("", Pdf.GetPages().Select(Function(p) p.Text)))
            Assert.Contains("30000,50", Testo(Pdf, 2))
            Assert.Contains("RSSMRA80A01H501U", Testo(Pdf, 6))
        End Using
    End Sub

    <Fact>
    Public Sub SenzaModelliIniziaStampaRestituisceFalse()
        Dim Stringa As String = CreaDichiarazione()
        Dim Vuota As String = NuovaCartella()
        Assert.False(New clsStampaModelloOrdinario().IniziaStampa(Vuota, "1", Stringa, "AZ1", 0, "CF", ""))
        Assert.False(New clsStampaModelloSintetico().IniziaStampa(Vuota, "1", Stringa, "AZ1", 0, "CF", ""))
    End Sub

    <Fact>
    Public Sub ImportiADestraEFlagComeX()
        Assert.Equal("   1234,50", BasCostanti.FormattaADestra("1234,5", 10, 2))
        Assert.Equal("", BasCostanti.FormattaADestra("0", 10, 2))
        Assert.Equal("", BasCostanti.FormattaADestra("", 10, 2))
        Assert.Equal("X", BasCostanti.DaBooleanAX("True"))
        Assert.Equal("X", BasCostanti.DaBooleanAX("1"))
        Assert.Equal("", BasCostanti.DaBooleanAX("False"))
        Assert.Equal("", BasCostanti.DaBooleanAX("0"))
    End Sub

End Class
