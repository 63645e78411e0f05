' Formal checks of an Italian codice fiscale and partita IVA (layout and check character only).

Public Module basCheckCFPIVA

    ' The letters that stand for the digits 0-9 in an omocodia codice fiscale.
    Friend Const LettereOmocodia As String = "LMNPQRSTUV"
    ' The month letters, January to December.
    Friend Const LettereMese As String = "ABCDEHLMPRST"

    ''' <summary>
    ''' A 16-character codice fiscale: well formed (CodiceFiscaleBenFormato) and with the right
    ''' check character. An 11-digit code (a company's or a provisional one) is checked as a partita IVA.
    ''' </summary>
    Public Function CheckCodFiscale(ByVal CF As String) As Boolean

        CF = UCase(Trim(CF & ""))

        If Len(CF) = 11 AndAlso CF Like "###########" Then Return CheckPartitaIVA(CF, "IT")
        If Not CodiceFiscaleBenFormato(CF) Then Return False

        ' Characters in odd places (1st, 3rd ...) count by this table, in even places by their
        ' own value (0-9, A-Z = 0-25); the sum modulo 26 gives the check letter.
        Dim ValoriDispari() As Integer = {1, 0, 5, 7, 9, 13, 15, 17, 19, 21, 2, 4, 18, 20, 11, 3, 6, 8, 12, 14, 16, 10, 22, 25, 24, 23}
        Dim Somma As Integer = 0
        For i As Integer = 1 To 15
            Dim c As Char = CF(i - 1)
            Dim Valore As Integer = If(Char.IsDigit(c), AscW(c) - AscW("0"c), AscW(c) - AscW("A"c))
            If i Mod 2 = 1 Then
                Somma += ValoriDispari(Valore)
            Else
                Somma += Valore
            End If
        Next

        CheckCodFiscale = (Mid(CF, 16, 1) = ChrW(AscW("A"c) + Somma Mod 26))

    End Function

    ''' <summary>
    ''' An Italian partita IVA: 11 digits whose last one is the check digit (digits in even places
    ''' doubled, less 9 when over 9). Other countries have no rule here and pass.
    ''' </summary>
    Public Function CheckPartitaIVA(ByVal PIVA As String, ByVal Paese As String) As Boolean

        PIVA = Trim(PIVA & "")
        If UCase(Trim(Paese & "")) <> "IT" Then Return True
        If Len(PIVA) <> 11 OrElse Not PIVA Like "###########" Then Return False

        Dim Somma As Integer = 0
        For i As Integer = 1 To 10
            Dim Cifra As Integer = CInt(Mid(PIVA, i, 1))
            If i Mod 2 = 0 Then
                Cifra *= 2
                If Cifra > 9 Then Cifra -= 9
            End If
            Somma += Cifra
        Next

        CheckPartitaIVA = ((10 - Somma Mod 10) Mod 10 = CInt(Mid(PIVA, 11, 1)))

    End Function

    ''' <summary>
    ''' The layout of a 16-character codice fiscale, check character aside: letters and digits
    ''' (or omocodia letters) in their places, a month letter and a day of 1-31 or 41-71.
    ''' </summary>
    Friend Function CodiceFiscaleBenFormato(ByVal CF As String) As Boolean
        CF = UCase(Trim(CF & ""))
        If Not CF Like "[A-Z][A-Z][A-Z][A-Z][A-Z][A-Z][0-9LMNPQRSTUV][0-9LMNPQRSTUV][A-Z][0-9LMNPQRSTUV][0-9LMNPQRSTUV][A-Z][0-9LMNPQRSTUV][0-9LMNPQRSTUV][0-9LMNPQRSTUV][A-Z]" Then Return False
        If InStr(LettereMese, Mid(CF, 9, 1)) = 0 Then Return False

        Dim Giorno As Integer = CInt(CifreCodiceFiscale(Mid(CF, 10, 2)))
        If Giorno > 40 Then Giorno -= 40
        CodiceFiscaleBenFormato = (Giorno >= 1 AndAlso Giorno <= 31)
    End Function

    ''' <summary>
    ''' The digits of a part of a codice fiscale, with omocodia letters turned back into digits.
    ''' </summary>
    Friend Function CifreCodiceFiscale(ByVal Parte As String) As String
        Dim Cifre As String = ""
        For Each c As Char In UCase(Parte)
            If InStr(LettereOmocodia, c) > 0 Then
                Cifre &= CStr(InStr(LettereOmocodia, c) - 1)
            Else
                Cifre &= c
            End If
        Next
        Return Cifre
    End Function

End Module
