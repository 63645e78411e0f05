' Stand-in for System.Data.OleDb.OleDbDataAdapter's Fill from an ADODB Recordset (Mono's OleDb
' throws NotImplementedException). The program reaches it through the import alias OleDb=ADODB.OleDb.

Namespace OleDb

    Public Class OleDbDataAdapter

        ''' <summary>
        ''' Copies the recordset's rows, from the current one to the end, into the DataSet table
        ''' (created with the recordset's columns when missing), then closes the recordset.
        ''' </summary>
        Public Function Fill(ByVal dataSet As DataSet, ByVal ADODBRecordSet As Object, ByVal srcTable As String) As Integer
            Dim Rs As Recordset = CType(ADODBRecordSet, Recordset)
            Dim Origine As DataTable = Rs.Tabella
            Dim Destinazione As DataTable = dataSet.Tables(srcTable)
            If Destinazione Is Nothing Then
                Destinazione = dataSet.Tables.Add(srcTable)
                For Each C As DataColumn In Origine.Columns
                    If C.ColumnName <> Recordset.COLONNA_ROWID Then Destinazione.Columns.Add(C.ColumnName, C.DataType)
                Next
            End If
            Dim Righe As Integer = 0
            Do While Not Rs.EOF
                Dim Nuova As DataRow = Destinazione.NewRow()
                For Each C As DataColumn In Destinazione.Columns
                    If Origine.Columns.Contains(C.ColumnName) Then Nuova(C) = Rs.RigaCorrente(C.ColumnName)
                Next
                Destinazione.Rows.Add(Nuova)
                Nuova.AcceptChanges()
                Righe += 1
                Rs.MoveNext()
            Loop
            Rs.Close()
            Return Righe
        End Function

    End Class

End Namespace
