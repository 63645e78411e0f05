''' <summary>
''' Runs behind the licence check: the program's Base is opened on a test archive of its own, and
''' the globals that the start and the company screen would set are set.
''' </summary>
Friend Module Programma

    ''' <summary>A new archive with company AZ1, open as the program's Base; returns its file.</summary>
    Public Function ApriProgramma() As String
        Dim Stringa As String = CreaArchivio()
        CU2026.Base.Close()
        CU2026.StringaConnessioneDB = Stringa
        CU2026.CartellaDtb = Stringa.Split(";"c)(1).Substring("Data Source=".Length)
        CU2026.TipoServerDB = ""
        CU2026.Base.ConnectionString = Stringa
        CU2026.Base.Open()
        CU2026.Base.Execute("INSERT INTO AB_AZIENDE (CodiceAZ, CF, Persona, RS) VALUES (?, ?, ?, ?)", "AZ1", "01234567890", False, "ALFA SRL")
        CU2026.CodAnaAzienda = "AZ1"
        CU2026.AziendaAbaco = False
        Return CU2026.CartellaDtb
    End Function

    ''' <summary>Lets the forms' messages and timers run, as the program's message loop would.</summary>
    Public Sub Attendi(Optional ByVal Millisecondi As Integer = 300)
        Dim Fine As Date = Now.AddMilliseconds(Millisecondi)
        Do While Now < Fine
            System.Windows.Forms.Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

End Module
