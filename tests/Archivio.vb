''' <summary>
''' Test archives: a new SQLite file made from the program's schema, and a declaration to print.
''' </summary>
Friend Module Archivio

    ''' <summary>Folder of the templates shipped with the program (Ordinario or Sintetico).</summary>
    Public Function Modelli(ByVal Tipo As String) As String
        Return Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Modelli", "Pagine", Tipo)
    End Function

    Public Function NuovaCartella() As String
        Dim Cartella As String = Path.Combine(Path.GetTempPath(), "cu2026-test-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Cartella)
        Return Cartella
    End Function

    ''' <summary>Makes a database from DatiCU2026.sql and returns the program's connection string for it.</summary>
    Public Function CreaArchivio() As String
        Dim File As String = Path.Combine(NuovaCartella(), "DatiCU2026.mdb")
        Using Conn As New SqliteConnection("Data Source=" & File), Cmd As SqliteCommand = Conn.CreateCommand()
            Conn.Open()
            Cmd.CommandText = IO.File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Database", "DatiCU2026.sql"))
            Cmd.ExecuteNonQuery()
        End Using
        Return "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & File & ";Mode=ReadWrite|Share Deny None;Persist Security Info=False;"
    End Function

    ''' <summary>
    ''' Company AZ1 with declaration ID 1 and its CT section; recipient 1 (ROSSI) with one module
    ''' of G1-G4, one H and one L; recipient 2 (BIANCHI) with none.
    ''' </summary>
    Public Function CreaDichiarazione() As String
        Dim Stringa As String = CreaArchivio()
        Dim Base As New ADODB.Connection
        Base.ConnectionString = Stringa
        Base.Open()
        Base.Execute("INSERT INTO AB_AZIENDE (CodiceAZ, CF, Persona, RS, TEL_FAX, EMAIL, COMUNE, PR, CAP, INDIRIZZO) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?)",
                     "AZ1", "01234567890", False, "ALFA SRL", "0551234567", "info@alfa.it", "FIRENZE", "FI", "50100", "VIA ROMA 1")
        Base.Execute("INSERT INTO AB_FRONTESPIZIO (CodiceAZ, TIPOINVIO, NG, NH, NL, CT, DATAFIRMA, FIRMAST) VALUES (?, ?, ?, ?, ?, ?, ?, ?)",
                     "AZ1", "0", 1, 1, 1, True, "15/02/2026", "MARIO VERDI")
        Base.Execute("INSERT INTO CT (ID, CodiceAZ, CELLULARE, EMAIL, FISCONLINE) VALUES (?, ?, ?, ?, ?)", 1, "AZ1", "3331234567", "ct@alfa.it", True)
        Base.Execute("INSERT INTO D (ID, CodiceAz, PROGRESSIVO, CF, COGNOME, NOME, SESSO, DATANASCITA) VALUES (?, ?, ?, ?, ?, ?, ?, ?)",
                     1, "AZ1", 1, "RSSMRA80A01H501U", "ROSSI", "MARIO", "M", "01/01/1980")
        Base.Execute("INSERT INTO D (ID, CodiceAz, PROGRESSIVO, CF, COGNOME, NOME, SESSO, DATANASCITA) VALUES (?, ?, ?, ?, ?, ?, ?, ?)",
                     1, "AZ1", 2, "BNCLCU85M41D612X", "BIANCHI", "LUCIA", "F", "01/08/1985")
        Base.Execute("INSERT INTO G1 (ID, CodiceAz, PROGRESSIVO, CF, MODULO, DB001001) VALUES (?, ?, ?, ?, ?, ?)", 1, "AZ1", 1, "RSSMRA80A01H501U", 1, 30000.5D)
        For Each Tabella As String In {"G2", "G3", "G4", "H"}
            Base.Execute("INSERT INTO " & Tabella & " (ID, CodiceAz, PROGRESSIVO, CF, MODULO) VALUES (?, ?, ?, ?, ?)", 1, "AZ1", 1, "RSSMRA80A01H501U", 1)
        Next
        Base.Execute("INSERT INTO L (ID, CodiceAz, PROGRESSIVO, CF, MODULO, LB001001) VALUES (?, ?, ?, ?, ?, ?)", 1, "AZ1", 1, "RSSMRA80A01H501U", 1, 1500D)
        Base.Close()
        Return Stringa
    End Function

End Module
