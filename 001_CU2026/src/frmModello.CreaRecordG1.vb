' Adds one record to the "G1" table of the in-memory dataset dsG1 for the current model, using
' values already held by the form. CreaRecordG1 creates the row and attaches it to the table
' first, then fills the key columns from its two arguments and from form state. It then copies
' each DB001xxx form member into the column with the same name, and finally bumps the counter
' shown in lblNG. Errors go to a label-based handler, which either resumes at the next statement
' or ends the application, depending on the answer from GestioneERRORE.
Imports DevExpress.XtraSplashScreen
Imports DevExpress.Utils
Imports DevExpress.Utils.Drawing
Imports DevExpress.Utils.Printing
Imports DevExpress.XtraPrinting
Imports Ini
Imports System.Data
Imports DevExpress.XtraGrid.Views.Grid
Imports ADODB ' Importa la libreria per la connessione ad Access
Imports SKeyLicenzaCU2026
Imports Errori.basGestioneErrore

Partial Public Class frmModello
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

#Region "Gestione dei dati del Modello"

#Region "Gestione DB"


#End Region

#Region "Creazione dei record del DB"

    ''' <summary>
    ''' Inserisce un record nella tabella G1
    ''' </summary>
    ''' <param name="crg1Progressivo"></param>
    ''' <param name="crg1Modulo"></param>
    ''' <remarks></remarks>
    Public Sub CreaRecordG1(ByVal crg1Progressivo As Int64, ByVal crg1Modulo As Int64)
        ' Unstructured handling: any runtime error below jumps to the errore label, whose Resume
        ' Next sends control back to the statement after the one that failed.
        On Error GoTo errore
        Dim r As DataRow

        ' NewRow gives a row with the G1 table's schema, so every column name written below must
        ' exist in that table or the assignment raises an error.
        r = dsG1.Tables("G1").NewRow()
        ' The row is attached to the table before any value is set, so from here on it stays in G1
        ' even if a later step fails, holding whatever was assigned up to that point.
        dsG1.Tables("G1").Rows.Add(r)
        ' Inside BeginEdit/EndEdit the assignments go into the row's proposed version, and
        ' validation is deferred until EndEdit, so the many writes are committed as one edit.
        r.BeginEdit()
        ' The ID comes from the label text, converted with CLng; a non-numeric label raises an
        ' error here, and after Resume Next the ID column is simply left unset.
        r("ID") = CLng(lblID.Text)
        r("PROGRESSIVO") = crg1Progressivo
        r("CodiceAz") = CodAnaAzienda             'Codice azienda
        ' Takes the first element of Dato for the CF column; the existing comment calls it the VAT
        ' number.
        r("CF") = Dato(1)               'Partita Iva
        r("MODULO") = crg1Modulo
        ' Each following line copies the form member of the same name into the matching column,
        ' for example the value of DB001001 into column "DB001001". Statement order does not
        ' matter, because each one writes a different column.
        r("DB001001") = DB001001
        r("DB001002") = DB001002
        r("DB001003") = DB001003
        r("DB001004") = DB001004
        r("DB001005") = DB001005
        r("DB001006") = DB001006
        r("DB001007") = DB001007
        r("DB001008") = DB001008
        r("DB001009") = DB001009
        r("DB001010") = DB001010
        r("DB001011") = DB001011
        r("DB001012") = DB001012
        r("DB001013") = DB001013
        r("DB001021") = DB001021
        r("DB001022") = DB001022
        r("DB001023") = DB001023
        r("DB001024") = DB001024
        r("DB001025") = DB001025
        r("DB001026") = DB001026
        r("DB001027") = DB001027
        r("DB001028") = DB001028
        r("DB001029") = DB001029
        r("DB001030") = DB001030
        r("DB001031") = DB001031
        r("DB001032") = DB001032
        r("DB001033") = DB001033
        r("DB001034") = DB001034
        r("DB001035") = DB001035
        r("DB001036") = DB001036
        r("DB001051") = DB001051
        r("DB001052") = DB001052
        r("DB001054") = DB001054
        r("DB001055") = DB001055
        r("DB001061") = DB001061
        r("DB001062") = DB001062
        r("DB001063") = DB001063
        r("DB001064") = DB001064
        r("DB001071") = DB001071
        r("DB001072") = DB001072
        r("DB001073") = DB001073
        r("DB001074") = DB001074
        r("DB001075") = DB001075
        r("DB001081") = DB001081
        r("DB001082") = DB001082
        r("DB001083") = DB001083
        r("DB001084") = DB001084
        r("DB001085") = DB001085
        r("DB001091") = DB001091
        r("DB001092") = DB001092
        r("DB001093") = DB001093
        r("DB001094") = DB001094
        r("DB001101") = DB001101
        r("DB001102") = DB001102
        r("DB001111") = DB001111
        r("DB001112") = DB001112
        r("DB001121") = DB001121
        r("DB001122") = DB001122
        r("DB001123") = DB001123
        r("DB001124") = DB001124
        r("DB001125") = DB001125
        r("DB001126") = DB001126
        r("DB001127") = DB001127
        r("DB001128") = DB001128
        r("DB001131") = DB001131
        r("DB001132") = DB001132
        r("DB001133") = DB001133
        r("DB001141") = DB001141
        r("DB001142") = DB001142
        r("DB001143") = DB001143
        r("DB001151") = DB001151
        r("DB001152") = DB001152
        r("DB001153") = DB001153
        r("DB001161") = DB001161
        r("DB001162") = DB001162
        r("DB001163") = DB001163
        r("DB001164") = DB001164
        r("DB001165") = DB001165
        r("DB001166") = DB001166
        r("DB001261") = DB001261
        r("DB001262") = DB001262
        r("DB001263") = DB001263
        r("DB001264") = DB001264
        r("DB001271") = DB001271
        r("DB001272") = DB001272
        r("DB001273") = DB001273
        r("DB001274") = DB001274
        r("DB001275") = DB001275
        r("DB001281") = DB001281
        r("DB001282") = DB001282
        r("DB001283") = DB001283
        r("DB001284") = DB001284
        r("DB001285") = DB001285
        r("DB001291") = DB001291
        r("DB001292") = DB001292
        r("DB001293") = DB001293
        r("DB001294") = DB001294
        r("DB001301") = DB001301
        r("DB001302") = DB001302
        r("DB001311") = DB001311
        r("DB001312") = DB001312
        r("DB001321") = DB001321
        r("DB001322") = DB001322
        r("DB001323") = DB001323
        r("DB001324") = DB001324
        r("DB001325") = DB001325
        r("DB001326") = DB001326
        r("DB001327") = DB001327
        r("DB001328") = DB001328
        r("DB001331") = DB001331
        r("DB001332") = DB001332
        r("DB001333") = DB001333
        r("DB001341") = DB001341
        r("DB001342") = DB001342
        r("DB001343") = DB001343
        r("DB001344") = DB001344
        r("DB001345") = DB001345
        r("DB001346") = DB001346
        r("DB001347") = DB001347
        r("DB001348") = DB001348
        r("DB001349") = DB001349
        r("DB001350") = DB001350
        r("DB001351") = DB001351
        r("DB001352") = DB001352
        r("DB001361") = DB001361
        r("DB001362") = DB001362
        r("DB001367") = DB001367
        r("DB001368") = DB001368
        r("DB001369") = DB001369
        r("DB001370") = DB001370
        r("DB001371") = DB001371
        r("DB001372") = DB001372
        r("DB001373") = DB001373
        r("DB001374") = DB001374
        r("DB001375") = DB001375
        r("DB001376") = DB001376
        r("DB001377") = DB001377
        r("DB001378") = DB001378
        r("DB001379") = DB001379
        r("DB001380") = DB001380
        r("DB001381") = DB001381
        r("DB001382") = DB001382
        r("DB001383") = DB001383
        r("DB001384") = DB001384
        r("DB001385") = DB001385
        r("DB001390") = DB001390
        r("DB001391") = DB001391
        r("DB001392") = DB001392
        r("DB001393") = DB001393
        r("DB001394") = DB001394
        r("DB001397") = DB001397
        r("DB001398") = DB001398
        r("DB001399") = DB001399
        r("DB001400") = DB001400
        r("DB001395") = DB001395
        r("DB001403") = DB001403
        r("DB001411") = DB001411
        r("DB001412") = DB001412
        r("DB001413") = DB001413
        r("DB001415") = DB001415
        r("DB001416") = DB001416
        r("DB001417") = DB001417
        r("DB001418") = DB001418
        r("DB001419") = DB001419
        r("DB001420") = DB001420
        r("DB001421") = DB001421
        r("DB001422") = DB001422
        r("DB001423") = DB001423
        r("DB001424") = DB001424
        r("DB001425") = DB001425
        r("DB001426") = DB001426
        r("DB001427") = DB001427
        r("DB001431") = DB001431
        r("DB001432") = DB001432
        r("DB001433") = DB001433
        r("DB001434") = DB001434
        r("DB001435") = DB001435
        r("DB001436") = DB001436
        r("DB001437") = DB001437
        r("DB001438") = DB001438
        r("DB001439") = DB001439
        r("DB001440") = DB001440
        r("DB001441") = DB001441
        r("DB001442") = DB001442
        r("DB001443") = DB001443
        r("DB001444") = DB001444
        r("DB001449") = DB001449
        r("DB001451") = DB001451
        r("DB001452") = DB001452
        r("DB001453") = DB001453
        r("DB001454") = DB001454
        r("DB001455") = DB001455
        r("DB001456") = DB001456
        r("DB001457") = DB001457
        r("DB001458") = DB001458
        r("DB001459") = DB001459
        r("DB001461") = DB001461
        r("DB001462") = DB001462
        r("DB001463") = DB001463
        r("DB001464") = DB001464
        r("DB001465") = DB001465
        r("DB001466") = DB001466
        r("DB001467") = DB001467
        r("DB001468") = DB001468
        r("DB001469") = DB001469
        ' Commits the proposed values into the row's current version; this is where deferred
        ' validation takes place.
        r.EndEdit()
        ' Counts the G1 records created so far by adding 1 to the numeric value of the label and
        ' writing the result back as text, e.g. "3" becomes "4". Text that is not numeric makes
        ' CInt fail.
        lblNG.Text = CInt(lblNG.Text) + 1
        ' Leaves before reaching the handler on the normal path, so the error code runs only after
        ' a real error.
        Exit Sub
errore:
        ' Sets the form back to enabled, so the user can still interact with it after an error.
        Me.Enabled = True
        ' Closes the wait form only if it is showing, so the handler works whether or not a splash
        ' is open.
        If SplashScreenManagerAttesa.IsSplashFormVisible Then SplashScreenManagerAttesa.CloseWaitForm()
        'Chiusura anomala
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " - CreaRecordG1", False) <> "N" Then
            ' Any answer other than "N" continues with the statement after the failing one, so a
            ' single bad assignment skips just that column; "N" runs End, which terminates the
            ' whole application at once.
            Resume Next
        Else
            End
        End If

    End Sub


#End Region

#End Region

End Class
