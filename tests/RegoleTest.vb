''' <summary>
''' Tests the program's standalone rules: formal checks of codice fiscale and partita IVA, personal
''' data read from a codice fiscale through the comuni and foreign-state tables, SQL text built for
''' each dialect, and Conversioni restoring a column and a table that have been dropped. Only the
''' tests that call ApriProgramma need the program's database; the others call functions that read
''' no data.
''' </summary>
Public Class RegoleTest

    <Fact>
    Public Sub ControlloFormaleCodiceFiscaleEPartitaIVA()
        Assert.True(CU2026.basCheckCFPIVA.CheckCodFiscale("RSSMRA80A01H501U"))
        ' Wrong check character, a letter where a digit goes, too short.
        Assert.False(CU2026.basCheckCFPIVA.CheckCodFiscale("RSSMRA80A01H501A"))
        Assert.False(CU2026.basCheckCFPIVA.CheckCodFiscale("RSSMRA8XA01H501U"))
        Assert.False(CU2026.basCheckCFPIVA.CheckCodFiscale("RSSMRA80A01H501"))
        ' The two numbers differ only in the last digit, which is the check digit: 7 passes and 0
        ' fails.
        Assert.True(CU2026.basCheckCFPIVA.CheckPartitaIVA("01234567897", "IT"))
        Assert.False(CU2026.basCheckCFPIVA.CheckPartitaIVA("01234567890", "IT"))
    End Sub

    <Fact>
    Public Sub DatiAnagraficiDalCodiceFiscale()
        ' The comuni and foreign states are those the shipped schema fills.
        ApriProgramma()
        Assert.Equal("M", CU2026.SessoDaCodiceFiscale("RSSMRA80A01H501U"))
        ' This is the first code with 41 in place of 01 as the day; adding 40 to the day marks a
        ' woman, and the check character changes with it.
        Assert.Equal("F", CU2026.SessoDaCodiceFiscale("RSSMRA80A41H501Y"))
        Assert.Equal("01/01/1980", CU2026.DataNascitaDaCodiceFicale("RSSMRA80A01H501U"))
        Assert.Equal("ROMA", CU2026.ComuneNascitaDaCodiceFiscale("RSSMRA80A01H501U"))
        Assert.Equal("RM", CU2026.ProvinciaDaComune("Roma"))
        Assert.Equal("H501", CU2026.CodiceComuneDaComune("ROMA"))
        Assert.Equal({"TO", "L219"}, {CU2026.ProvinciaDaComune("TORINO"), CU2026.CodiceComuneDaComune("TORINO")})
        Assert.Equal({"MILANO", "15/03/1975"}, {CU2026.ComuneNascitaDaCodiceFiscale("VRDGPP75C15F205S"), CU2026.DataNascitaDaCodiceFicale("VRDGPP75C15F205S")})
        ' Foreign states are expected to come back with the province "EE", while an unknown name
        ' gives an empty string.
        Assert.Equal({"SVIZZERA", "EE"}, {CU2026.ComuneNascitaDaCodiceFiscale("MLLHNS70E20Z133M"), CU2026.ProvinciaDaComune("SVIZZERA")})
        Assert.Equal({"GERMANIA", "EE"}, {CU2026.ComuneNascitaDaCodiceFiscale("BNCLCU75C12Z112O"), CU2026.ProvinciaDaComune("GERMANIA")})
        Assert.Equal("", CU2026.ProvinciaDaComune("ATLANTIDE"))
    End Sub

    <Fact>
    Public Sub IstruzioniSqlDelProgramma()
        Assert.Equal("DELETE FROM ", CU2026.basModulo.strDELETE("SQL"))
        ' DQ formats the date with the given pattern and wraps it in # for ACCESS or in single
        ' quotes for SQL.
        Assert.Equal("#03/15/2026#", CU2026.DQ(New Date(2026, 3, 15), "MM/dd/yyyy", "ACCESS"))
        Assert.Equal("'03/15/2026'", CU2026.DQ(New Date(2026, 3, 15), "MM/dd/yyyy", "SQL"))
    End Sub

    <Fact>
    Public Sub ConversioniAggiungeColonneETabelleMancanti()
        ApriProgramma()
        ' Drops a column and a table so that Conversioni has something to recreate; it must return
        ' True.
        CU2026.Base.Execute("ALTER TABLE D DROP COLUMN EFRONTALIERE")
        CU2026.Base.Execute("DROP TABLE [_COMUNI]")
        Assert.True(CU2026.Conversioni())
        ' The insert succeeds only if Conversioni rebuilt [_COMUNI] with these three columns.
        CU2026.Base.Execute("INSERT INTO [_COMUNI] (CODICE, COMUNE, PR) VALUES (?, ?, ?)", "H501", "ROMA", "RM")
        ' WHERE 1=0 returns no rows but still carries the field list, which proves the column
        ' exists.
        Dim rs As ADODB.Recordset = CU2026.Base.Execute("SELECT EFRONTALIERE FROM D WHERE 1=0")
        Assert.Equal("EFRONTALIERE", rs.Fields(0).Name)
    End Sub

End Class
