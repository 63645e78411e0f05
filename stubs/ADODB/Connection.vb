' Stand-in for ADODB.Connection over SQLite (Mono.Data.Sqlite). The file named by Data Source= or
' AttachDbFileName= in the connection string is the SQLite database; the other keys are ignored.
' Jet SQL that SQLite does not read (#MM/dd/yyyy# dates, DELETE * FROM) is rewritten before it runs.


Public Class Connection

    Public Property ConnectionString As String = ""
    Public Property CursorLocation As CursorLocationEnum = CursorLocationEnum.adUseServer
    Public Property ConnectionTimeout As Integer = 15
    Public Property CommandTimeout As Integer = 30

    Friend Sqlite As SqliteConnection
    Private Transazione As SqliteTransaction

    Public Sub Open()
        Dim File As String = ""
        For Each Parte As String In ConnectionString.Split(";"c)
            Dim Uguale As Integer = Parte.IndexOf("="c)
            If Uguale < 0 Then Continue For
            Dim Chiave As String = Parte.Substring(0, Uguale).Trim()
            If String.Equals(Chiave, "Data Source", StringComparison.OrdinalIgnoreCase) OrElse
               String.Equals(Chiave, "AttachDbFileName", StringComparison.OrdinalIgnoreCase) Then
                File = Parte.Substring(Uguale + 1).Trim()
            End If
        Next
        If IO.Path.DirectorySeparatorChar = "/"c Then File = File.Replace("\", "/")
        ' Jet refuses a missing archive; SQLite would create an empty one.
        Sqlite = New SqliteConnection("Data Source=" & File & ";Version=3;FailIfMissing=True")
        Sqlite.Open()
    End Sub

    Public Sub Close()
        If Sqlite IsNot Nothing Then Sqlite.Close()
        Sqlite = Nothing
        Transazione = Nothing
    End Sub

    Public ReadOnly Property State As ObjectStateEnum
        Get
            Return If(Sqlite Is Nothing, ObjectStateEnum.adStateClosed, ObjectStateEnum.adStateOpen)
        End Get
    End Property

    Public Sub BeginTrans()
        Transazione = Sqlite.BeginTransaction()
    End Sub

    Public Sub CommitTrans()
        Transazione.Commit()
        Transazione = Nothing
    End Sub

    Public Sub RollbackTrans()
        Transazione.Rollback()
        Transazione = Nothing
    End Sub

    ''' <summary>
    ''' Runs a statement. Values given after the SQL fill its ? placeholders in order (the way for
    ''' new code to pass values). A statement that returns rows gives an open read-only Recordset.
    ''' </summary>
    Public Function Execute(ByVal CommandText As String, ParamArray Valori() As Object) As Recordset
        Dim Rs As New Recordset
        Rs.Carica(Me, CommandText, False, Valori)
        If Rs.Tabella.Columns.Count = 0 Then Return Nothing
        Return Rs
    End Function

    Friend Function Comando(ByVal Sql As String, ByVal Valori() As Object) As SqliteCommand
        Dim Cmd As SqliteCommand = Sqlite.CreateCommand()
        Cmd.CommandText = TraduciJet(Sql)
        Cmd.Transaction = Transazione
        If Valori IsNot Nothing Then
            For Each V As Object In Valori
                Dim P As SqliteParameter = Cmd.CreateParameter()
                P.Value = If(V Is Nothing, DBNull.Value, V)
                Cmd.Parameters.Add(P)
            Next
        End If
        Return Cmd
    End Function

    ''' <summary>Jet date literals #MM/dd/yyyy [hh:mm[:ss]]# become the text SQLite stores for DATETIME.</summary>
    Friend Shared Function TraduciJet(ByVal Sql As String) As String
        Sql = Regex.Replace(Sql, "#(\d{1,2})/(\d{1,2})/(\d{4})(?:\s+(\d{1,2}):(\d{2})(?::(\d{2}))?)?#",
            Function(m As Match)
                Dim D As New DateTime(CInt(m.Groups(3).Value), CInt(m.Groups(1).Value), CInt(m.Groups(2).Value),
                    If(m.Groups(4).Success, CInt(m.Groups(4).Value), 0), If(m.Groups(5).Success, CInt(m.Groups(5).Value), 0),
                    If(m.Groups(6).Success, CInt(m.Groups(6).Value), 0))
                Return "'" & D.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture) & "'"
            End Function)
        Return Regex.Replace(Sql, "^\s*DELETE\s+\*\s+FROM\b", "DELETE FROM", RegexOptions.IgnoreCase)
    End Function

End Class
