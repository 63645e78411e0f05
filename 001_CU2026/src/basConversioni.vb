' Brings an archive made by an older release up to the schema shipped with the program.

Public Module basConversioni

    ''' <summary>
    ''' Reads the shipped schema (Database\DatiCU2026.sql beside the program) and gives the open
    ''' archive (Base) every table and column of it that the archive lacks: a missing table is
    ''' created as the schema writes it, a missing column is added with its type and default.
    ''' Nothing is dropped or changed. True when done.
    ''' </summary>
    Public Function Conversioni() As Boolean

        On Error GoTo errore

        Dim Schema As String = IO.File.ReadAllText(IO.Path.Combine(My.Application.Info.DirectoryPath, "Database", "DatiCU2026.sql"))
        Schema = Regex.Replace(Schema, "--[^\n]*", "")

        Dim Tabelle As New List(Of String)
        Dim rs As ADODB.Recordset = Base.Execute("SELECT name FROM sqlite_master WHERE type='table'")
        Do While Not rs.EOF
            Tabelle.Add(UCase(rs.Fields("name").Value))
            rs.MoveNext()
        Loop
        rs.Close()

        For Each Istruzione As String In Split(Schema, ";")

            Dim Tabella As Match = Regex.Match(Istruzione, "CREATE\s+TABLE\s+(?:IF\s+NOT\s+EXISTS\s+)?[\[""`]?(\w+)[\]""`]?\s*\((.*)\)\s*$", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
            If Not Tabella.Success Then Continue For

            If Not Tabelle.Contains(UCase(Tabella.Groups(1).Value)) Then
                Base.Execute(Trim(Istruzione))
                Continue For
            End If

            Dim Colonne As New List(Of String)
            rs = Base.Execute("PRAGMA table_info([" & Tabella.Groups(1).Value & "])")
            Do While Not rs.EOF
                Colonne.Add(UCase(rs.Fields("name").Value))
                rs.MoveNext()
            Loop
            rs.Close()

            ' One column definition per comma outside brackets, e.g. "[NG] INTEGER DEFAULT 0";
            ' table constraints (PRIMARY KEY (...), UNIQUE ...) are not columns.
            For Each Definizione As String In Regex.Split(Tabella.Groups(2).Value, ",(?![^(]*\))")
                Definizione = Trim(Definizione.Replace(vbCr, " ").Replace(vbLf, " "))
                Dim Nome As String = Regex.Match(Definizione, "^[\[""`]?(\w+)").Groups(1).Value
                If Nome = "" OrElse Regex.IsMatch(Definizione, "^(CONSTRAINT|PRIMARY|UNIQUE|CHECK|FOREIGN)\b", RegexOptions.IgnoreCase) Then Continue For
                If Not Colonne.Contains(UCase(Nome)) Then
                    Base.Execute("ALTER TABLE [" & Tabella.Groups(1).Value & "] ADD COLUMN " & Definizione)
                End If
            Next

        Next

        Conversioni = True
        Exit Function

errore:
        If GestioneERRORE(Err.Number, Err.Description, "Conversioni", False) <> "N" Then Resume Next
        End

    End Function

End Module
