' What a codice fiscale tells of its holder (sex, birth date, birth place), and the province and
' cadastral code of a comune, read from the table of comuni (_COMUNI: CODICE, the cadastral code,
' Z... for a foreign state; COMUNE; PR, EE for a foreign state).

Public Module basFunzioni

    ''' <summary>"M" or "F" from the day of birth (women have 40 added); "" for a code not well formed.</summary>
    Public Function SessoDaCodiceFiscale(ByVal CF As String) As String
        SessoDaCodiceFiscale = ""
        If Not CodiceFiscaleBenFormato(CF) Then Exit Function

        If CInt(CifreCodiceFiscale(Mid(Trim(CF), 10, 2))) > 40 Then
            SessoDaCodiceFiscale = "F"
        Else
            SessoDaCodiceFiscale = "M"
        End If
    End Function

    ''' <summary>
    ''' The birth date as dd/MM/yyyy; "" for a code not well formed. The code holds two digits
    ''' of the year: up to this year's two digits it is this century, above them the last one (in
    ''' 2026, "26" is 2026 and "27" is 1927).
    ''' </summary>
    Public Function DataNascitaDaCodiceFicale(ByVal CF As String) As String
        DataNascitaDaCodiceFicale = ""
        If Not CodiceFiscaleBenFormato(CF) Then Exit Function
        CF = UCase(Trim(CF))

        Dim Anno As Integer = CInt(CifreCodiceFiscale(Mid(CF, 7, 2)))
        Dim Mese As Integer = InStr(LettereMese, Mid(CF, 9, 1))
        Dim Giorno As Integer = CInt(CifreCodiceFiscale(Mid(CF, 10, 2))) Mod 40

        Dim Secolo As Integer = Today.Year - Today.Year Mod 100
        If Anno > Today.Year Mod 100 Then Secolo -= 100
        Anno += Secolo

        If Giorno > Date.DaysInMonth(Anno, Mese) Then Exit Function
        DataNascitaDaCodiceFicale = New Date(Anno, Mese, Giorno).ToString("dd/MM/yyyy", CultureInfo.InvariantCulture)
    End Function

    ''' <summary>The comune (or foreign state) of birth from the cadastral code in the codice fiscale; "" when unknown.</summary>
    Public Function ComuneNascitaDaCodiceFiscale(ByVal CF As String) As String
        ComuneNascitaDaCodiceFiscale = ""
        If Not CodiceFiscaleBenFormato(CF) Then Exit Function
        CF = UCase(Trim(CF))

        ComuneNascitaDaCodiceFiscale = LeggiComune("COMUNE", "CODICE", Mid(CF, 12, 1) & CifreCodiceFiscale(Mid(CF, 13, 3)))
    End Function

    ''' <summary>The province (two letters, EE for a foreign state) of a comune; "" when unknown.</summary>
    Public Function ProvinciaDaComune(ByVal Comune As String) As String
        ProvinciaDaComune = LeggiComune("PR", "COMUNE", Comune)
    End Function

    ''' <summary>The cadastral code of a comune; "" when unknown.</summary>
    Public Function CodiceComuneDaComune(ByVal Comune As String) As String
        CodiceComuneDaComune = LeggiComune("CODICE", "COMUNE", Comune)
    End Function

    ''' <summary>One column of the first row of _COMUNI whose column Chiave equals Valore (case aside).</summary>
    Private Function LeggiComune(ByVal Campo As String, ByVal Chiave As String, ByVal Valore As String) As String
        LeggiComune = ""
        Valore = UCase(Trim(Valore & ""))
        If Valore = "" Then Exit Function

        Dim rs As ADODB.Recordset = Base.Execute("SELECT " & Campo & " FROM [_COMUNI] WHERE UPPER(" & Chiave & ")=?", Valore)
        If Not rs.EOF Then
            If Not IsDBNull(rs.Fields(Campo).Value) Then LeggiComune = Trim(rs.Fields(Campo).Value)
        End If
        rs.Close()
    End Function

End Module
