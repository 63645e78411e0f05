' Stand-in for ADODB.Recordset, Fields and Field over SQLite: Open reads the whole result into memory;
' AddNew/Update write the current row back to the table of a "SELECT * FROM table ..." query
' (INSERT for a new row, reading back its autonumber; UPDATE by rowid for a changed one).


Public Class Recordset

    Friend Const COLONNA_ROWID As String = "__ROWID__"

    Friend Tabella As New DataTable
    Private Posizione As Integer
    Private NomeTabella As String
    Private Conn As Connection
    Private _Fields As Fields

    Public Sub Open(ByVal Source As String, ByVal ActiveConnection As Connection, Optional ByVal CursorType As CursorTypeEnum = CursorTypeEnum.adOpenForwardOnly, Optional ByVal LockType As LockTypeEnum = LockTypeEnum.adLockReadOnly)
        ' CursorType is not read, since every result is held in memory whatever the cursor. Only a
        ' LockType other than adLockReadOnly, on a SELECT * FROM table query, makes the rows
        ' writable.
        Carica(ActiveConnection, Source, LockType <> LockTypeEnum.adLockReadOnly, Nothing)
    End Sub

    Friend Sub Carica(ByVal Connessione As Connection, ByVal Sql As String, ByVal Aggiornabile As Boolean, ByVal Valori() As Object)
        Conn = Connessione
        NomeTabella = Nothing
        Dim M As Match = Regex.Match(Sql, "^\s*SELECT\s+\*\s+FROM\s+\[?(\w+)\]?", RegexOptions.IgnoreCase)
        If Aggiornabile AndAlso M.Success Then
            NomeTabella = M.Groups(1).Value
            Sql = "SELECT rowid AS " & COLONNA_ROWID & ", " & Sql.Substring(Sql.IndexOf("*"c))
        End If
        Tabella = New DataTable
        Using Cmd = Conn.Comando(Sql, Valori), Lettore = Cmd.ExecuteReader()
            For I As Integer = 0 To Lettore.FieldCount - 1
                Tabella.Columns.Add(Lettore.GetName(I), Lettore.GetFieldType(I))
            Next
            Dim Riga(Lettore.FieldCount - 1) As Object
            While Lettore.Read()
                Lettore.GetValues(Riga)
                Tabella.Rows.Add(Riga)
            End While
        End Using
        Tabella.AcceptChanges()
        _Fields = New Fields(Me)
        Posizione = 0
    End Sub

    Public Sub Close()
        Tabella = New DataTable
        _Fields = Nothing
    End Sub

    Public ReadOnly Property State As ObjectStateEnum
        Get
            Return If(_Fields Is Nothing, ObjectStateEnum.adStateClosed, ObjectStateEnum.adStateOpen)
        End Get
    End Property

    Public ReadOnly Property EOF As Boolean
        Get
            Return Posizione >= Tabella.Rows.Count
        End Get
    End Property

    Public ReadOnly Property RecordCount As Integer
        Get
            ' This is always the number of rows read, also on a forward-only cursor, where ADO
            ' gives -1.
            Return Tabella.Rows.Count
        End Get
    End Property

    Public ReadOnly Property Fields As Fields
        Get
            Return _Fields
        End Get
    End Property

    Friend ReadOnly Property RigaCorrente As DataRow
        Get
            ' ADO error 3021: no current record.
            If EOF Then Throw New InvalidOperationException("BOF o EOF è True, oppure il record corrente è stato eliminato.")
            Return Tabella.Rows(Posizione)
        End Get
    End Property

    Public Sub MoveFirst()
        Posizione = 0
    End Sub

    Public Sub MoveLast()
        Posizione = Math.Max(Tabella.Rows.Count - 1, 0)
    End Sub

    Public Sub MoveNext()
        If EOF Then Throw New InvalidOperationException("BOF o EOF è True, oppure il record corrente è stato eliminato.")
        Posizione += 1
    End Sub

    Public Sub AddNew()
        If Not EOF AndAlso Tabella.Rows(Posizione).RowState <> DataRowState.Unchanged Then Update()
        Tabella.Rows.Add(Tabella.NewRow())
        Posizione = Tabella.Rows.Count - 1
    End Sub

    Public Sub Update()
        Dim Riga As DataRow = RigaCorrente
        If Riga.RowState = DataRowState.Unchanged Then Exit Sub
        If NomeTabella Is Nothing Then Throw New InvalidOperationException("Il recordset è di sola lettura.")
        Dim Colonne As New List(Of String)
        Dim Valori As New List(Of Object)
        For Each C As DataColumn In Tabella.Columns
            If C.ColumnName = COLONNA_ROWID Then Continue For
            If Riga.RowState = DataRowState.Added Then
                If IsDBNull(Riga(C)) Then Continue For
            ElseIf Equals(Riga(C, DataRowVersion.Original), Riga(C)) Then
                Continue For
            End If
            Colonne.Add(C.ColumnName)
            Valori.Add(Riga(C))
        Next
        Dim RowId As Object
        If Riga.RowState = DataRowState.Added Then
            Dim Sql As String
            If Colonne.Count = 0 Then
                Sql = "INSERT INTO [" & NomeTabella & "] DEFAULT VALUES"
            Else
                Sql = "INSERT INTO [" & NomeTabella & "] ([" & String.Join("], [", Colonne) & "]) VALUES (" & String.Join(", ", Colonne.ConvertAll(Function(x) "?")) & ")"
            End If
            Using Cmd = Conn.Comando(Sql, Valori.ToArray())
                Cmd.ExecuteNonQuery()
            End Using
            Using Cmd = Conn.Comando("SELECT last_insert_rowid()", Nothing)
                RowId = Cmd.ExecuteScalar()
            End Using
        Else
            RowId = Riga(COLONNA_ROWID)
            If Colonne.Count > 0 Then
                Valori.Add(RowId)
                Using Cmd = Conn.Comando("UPDATE [" & NomeTabella & "] SET [" & String.Join("] = ?, [", Colonne) & "] = ? WHERE rowid = ?", Valori.ToArray())
                    Cmd.ExecuteNonQuery()
                End Using
            End If
        End If
        ' The stored row is read back, so an autonumber ID and the column defaults are visible.
        Using Cmd = Conn.Comando("SELECT rowid AS " & COLONNA_ROWID & ", * FROM [" & NomeTabella & "] WHERE rowid = ?", New Object() {RowId}),
              Lettore = Cmd.ExecuteReader()
            If Lettore.Read() Then
                For I As Integer = 0 To Lettore.FieldCount - 1
                    Riga(Lettore.GetName(I)) = Lettore.GetValue(I)
                Next
            End If
        End Using
        Riga.AcceptChanges()
    End Sub

End Class

Public Class Fields
    Implements IEnumerable

    Private ReadOnly Rs As Recordset
    Private ReadOnly Elenco As New List(Of Field)

    Friend Sub New(ByVal Recordset As Recordset)
        Rs = Recordset
        For Each C As DataColumn In Rs.Tabella.Columns
            If C.ColumnName <> Recordset.COLONNA_ROWID Then Elenco.Add(New Field(Rs, C))
        Next
    End Sub

    ''' <summary>A field by name (any case) or by position.</summary>
    Default Public ReadOnly Property Item(ByVal Index As Object) As Field
        Get
            If TypeOf Index Is String Then
                For Each F As Field In Elenco
                    If String.Equals(F.Name, CStr(Index), StringComparison.OrdinalIgnoreCase) Then Return F
                Next
                ' This throws IndexOutOfRangeException with the text of ADO error 3265, where ADO
                ' raises a COM error. A position out of range gives the List's
                ' ArgumentOutOfRangeException instead.
                Throw New IndexOutOfRangeException("Impossibile trovare l'elemento nell'insieme corrispondente al nome o al numero ordinale richiesto: " & CStr(Index))
            End If
            Return Elenco(CInt(Index))
        End Get
    End Property

    Public ReadOnly Property Count As Integer
        Get
            Return Elenco.Count
        End Get
    End Property

    Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
        Return Elenco.GetEnumerator()
    End Function

End Class

Public Class Field

    Private ReadOnly Rs As Recordset
    Private ReadOnly Colonna As DataColumn

    Friend Sub New(ByVal Recordset As Recordset, ByVal Column As DataColumn)
        Rs = Recordset
        Colonna = Column
    End Sub

    Public ReadOnly Property Name As String
        Get
            Return Colonna.ColumnName
        End Get
    End Property

    ''' <summary>
    ''' The value of the current row: DBNull for NULL. A value written is converted to the column's
    ''' type with the current culture, as ADO does; an empty text stores NULL in a non-text column.
    ''' </summary>
    Public Property Value As Object
        Get
            Return Rs.RigaCorrente(Colonna)
        End Get
        Set(ByVal V As Object)
            Dim Riga As DataRow = Rs.RigaCorrente
            If V Is Nothing OrElse IsDBNull(V) OrElse (TypeOf V Is String AndAlso Colonna.DataType IsNot GetType(String) AndAlso CStr(V).Trim() = "") Then
                Riga(Colonna) = DBNull.Value
            ElseIf Colonna.DataType Is GetType(Boolean) Then
                Riga(Colonna) = CBool(V)
            ElseIf Colonna.DataType Is GetType(Date) Then
                Riga(Colonna) = CDate(V)
            ElseIf Colonna.DataType Is GetType(Decimal) Then
                Riga(Colonna) = CDec(V)
            ElseIf Colonna.DataType Is GetType(Long) Then
                Riga(Colonna) = CLng(V)
            ElseIf Colonna.DataType Is GetType(Double) Then
                Riga(Colonna) = CDbl(V)
            ElseIf Colonna.DataType Is GetType(String) Then
                Riga(Colonna) = CStr(V)
            Else
                Riga(Colonna) = V
            End If
        End Set
    End Property

End Class
