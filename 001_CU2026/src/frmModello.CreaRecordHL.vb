' Appends one new row either to table H of dsH or to table L of dsL, copying key values and a long
' list of same-named form fields into the matching columns. Both methods share one shape: create
' and add the row, fill it between BeginEdit and EndEdit, then raise a row counter kept in a label
' (lblNH or lblNL). Callers pass the progressive number and the module. ID, company code and CF
' come from form state, so lblID must already hold a number. Errors go through GestioneERRORE,
' which decides whether the run carries on or the program ends.
Imports ZallaFenGestioneErrore.basGestioneErrore
Partial Public Class frmModello
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

#Region "CREAZIONE DEI RECORD"
    'Thread ottimizzazione
    Public Sub CreaRecordH(ByVal crhProgressivo As Long, ByVal crhModulo As Long)
        On Error GoTo Err_esegui
        ' The row joins the table before any field is set. Columns not assigned below (for example
        ' AU001021, or AU001023 to AU001028) keep their column default, or DBNull if there is
        ' none.
        Dim misricH As DataRow = dsH.Tables("H").NewRow
        dsH.Tables("H").Rows.Add(misricH)
        ' BeginEdit defers the row's change events and constraint checks until EndEdit, so the
        ' many assignments below are applied as a single edit.
        misricH.BeginEdit()
        ' CLng fails on empty or non-numeric label text. That jumps to Err_esegui, and the row
        ' already added stays in the table with whatever had been set so far.
        misricH("ID") = CLng(lblID.Text)
        misricH("PROGRESSIVO") = crhProgressivo
        misricH("CodiceAz") = CodAnaAzienda
        misricH("CF") = Dato(1)
        misricH("MODULO") = crhModulo
        ' FINE RECORD TESTATA
        misricH("AU001001") = AU001001
        misricH("AU001002") = AU001002
        misricH("AU001003") = AU001003
        misricH("AU001004") = AU001004
        misricH("AU001005") = AU001005
        ' Only AU001006 is converted, with CInt, so a value that is non-numeric or outside the
        ' Integer range raises an error here instead of reaching the column unchanged.
        misricH("AU001006") = CInt(AU001006)
        misricH("AU001007") = AU001007
        misricH("AU001008") = AU001008
        misricH("AU001009") = AU001009
        misricH("AU001010") = AU001010
        misricH("AU001011") = AU001011
        misricH("AU001012") = AU001012
        misricH("AU001013") = AU001013
        misricH("AU001014") = AU001014
        misricH("AU001015") = AU001015
        misricH("AU001016") = AU001016
        misricH("AU001017") = AU001017
        misricH("AU001018") = AU001018
        misricH("AU001019") = AU001019
        misricH("AU001020") = AU001020
        misricH("AU001022") = AU001022
        misricH("AU001029") = AU001029
        misricH("AU001030") = AU001030
        misricH("AU001031") = AU001031
        misricH("AU001032") = AU001032
        misricH("AU001033") = AU001033
        misricH("AU001034") = AU001034
        misricH("AU001035") = AU001035
        misricH("AU001036") = AU001036
        misricH("AU001037") = AU001037
        misricH("AU001038") = AU001038
        misricH("AU001039") = AU001039
        misricH("AU001040") = AU001040
        misricH("AU001041") = AU001041
        misricH("AU001042") = AU001042
        misricH("AU001052") = AU001052
        misricH("AU001053") = AU001053
        misricH("AU001054") = AU001054
        misricH("AU001055") = AU001055
        misricH("AU001056") = AU001056
        misricH("AU001057") = AU001057
        misricH("AU001058") = AU001058
        misricH("AU001059") = AU001059
        misricH("AU001060") = AU001060
        misricH("AU001061") = AU001061
        misricH("AU001062") = AU001062
        misricH("AU001071") = AU001071
        misricH("AU001072") = AU001072
        misricH("AU001073") = AU001073

        misricH("AU001101") = AU001101
        misricH("AU001102") = AU001102
        misricH("AU001103") = AU001103
        misricH("AU001104") = AU001104
        misricH("AU001105") = AU001105
        misricH("AU001106") = AU001106
        misricH("AU001107") = AU001107
        misricH("AU001108") = AU001108
        misricH("AU001131") = AU001131
        misricH("AU001132") = AU001132
        misricH("AU001133") = AU001133
        misricH("AU001134") = AU001134
        misricH("AU001135") = AU001135
        misricH("AU001136") = AU001136
        misricH("AU001137") = AU001137
        misricH("AU001138") = AU001138
        misricH.EndEdit()
        ' Counter of H rows shown on the form; text "4" becomes 5. Because the handler may Resume
        ' Next, rows whose assignments partly failed are counted too.
        lblNH.Text = CInt(lblNH.Text) + 1
        Exit Sub
Err_esegui:
        ' Re-enables the form and closes the wait form if it is showing, before the error is
        ' reported.
        Me.Enabled = True
        If SplashScreenManagerAttesa.IsSplashFormVisible Then SplashScreenManagerAttesa.CloseWaitForm()
        ' Any answer other than "N" resumes at the statement after the failing one, so the
        ' remaining fields are still filled. "N" falls through to End, which stops the whole
        ' program.
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " - CreaRecordH", False) <> "N" Then Resume Next
        End
    End Sub
    'Thread ottimizzazione
    Public Sub CreaRecordL(ByVal crhProgressivo As Long, ByVal crhModulo As Long)
        On Error GoTo Err_esegui
        ' Same pattern as CreaRecordH, on table L of dsL. The fields form five blocks, LB0010xx
        ' through LB0014xx, each with suffixes 01 to 13 and 19 to 22, so columns with suffixes 14
        ' to 18 are never set here.
        Dim misricL As DataRow = dsL.Tables("L").NewRow
        dsL.Tables("L").Rows.Add(misricL)
        misricL.BeginEdit()
        misricL("ID") = CLng(lblID.Text)
        misricL("PROGRESSIVO") = crhProgressivo
        misricL("CodiceAz") = CodAnaAzienda
        misricL("CF") = Dato(1)
        misricL("MODULO") = crhModulo
        '---RECORD RQ -------------------
        misricL("LB001001") = LB001001
        misricL("LB001002") = LB001002
        misricL("LB001003") = LB001003
        misricL("LB001004") = LB001004
        misricL("LB001005") = LB001005
        misricL("LB001006") = LB001006
        misricL("LB001007") = LB001007
        misricL("LB001008") = LB001008
        misricL("LB001009") = LB001009
        misricL("LB001010") = LB001010
        misricL("LB001011") = LB001011
        misricL("LB001012") = LB001012
        misricL("LB001013") = LB001013
        misricL("LB001019") = LB001019
        misricL("LB001020") = LB001020
        misricL("LB001021") = LB001021
        misricL("LB001022") = LB001022
        '---------RECORD successivi------
        misricL("LB001101") = LB001101
        misricL("LB001102") = LB001102
        misricL("LB001103") = LB001103
        misricL("LB001104") = LB001104
        misricL("LB001105") = LB001105
        misricL("LB001106") = LB001106
        misricL("LB001107") = LB001107
        misricL("LB001108") = LB001108
        misricL("LB001109") = LB001109
        misricL("LB001110") = LB001110
        misricL("LB001111") = LB001111
        misricL("LB001112") = LB001112
        misricL("LB001113") = LB001113
        misricL("LB001119") = LB001119
        misricL("LB001120") = LB001120
        misricL("LB001121") = LB001121
        misricL("LB001122") = LB001122

        misricL("LB001201") = LB001201
        misricL("LB001202") = LB001202
        misricL("LB001203") = LB001203
        misricL("LB001204") = LB001204
        misricL("LB001205") = LB001205
        misricL("LB001206") = LB001206
        misricL("LB001207") = LB001207
        misricL("LB001208") = LB001208
        misricL("LB001209") = LB001209
        misricL("LB001210") = LB001210
        misricL("LB001211") = LB001211
        misricL("LB001212") = LB001212
        misricL("LB001213") = LB001213
        misricL("LB001219") = LB001219
        misricL("LB001220") = LB001220
        misricL("LB001221") = LB001221
        misricL("LB001222") = LB001222

        misricL("LB001301") = LB001301
        misricL("LB001302") = LB001302
        misricL("LB001303") = LB001303
        misricL("LB001304") = LB001304
        misricL("LB001305") = LB001305
        misricL("LB001306") = LB001306
        misricL("LB001307") = LB001307
        misricL("LB001308") = LB001308
        misricL("LB001309") = LB001309
        misricL("LB001310") = LB001310
        misricL("LB001311") = LB001311
        misricL("LB001312") = LB001312
        misricL("LB001313") = LB001313
        misricL("LB001319") = LB001319
        misricL("LB001320") = LB001320
        misricL("LB001321") = LB001321
        misricL("LB001322") = LB001322

        misricL("LB001401") = LB001401
        misricL("LB001402") = LB001402
        misricL("LB001403") = LB001403
        misricL("LB001404") = LB001404
        misricL("LB001405") = LB001405
        misricL("LB001406") = LB001406
        misricL("LB001407") = LB001407
        misricL("LB001408") = LB001408
        misricL("LB001409") = LB001409
        misricL("LB001410") = LB001410
        misricL("LB001411") = LB001411
        misricL("LB001412") = LB001412
        misricL("LB001413") = LB001413
        misricL("LB001419") = LB001419
        misricL("LB001420") = LB001420
        misricL("LB001421") = LB001421
        misricL("LB001422") = LB001422

        misricL.EndEdit()
        ' Counts L rows the same way lblNH does, including rows finished after a resumed error.
        lblNL.Text = CInt(lblNL.Text) + 1
        Exit Sub
Err_esegui:
        Me.Enabled = True
        If SplashScreenManagerAttesa.IsSplashFormVisible Then SplashScreenManagerAttesa.CloseWaitForm()
        ' Same continue-or-end decision as in CreaRecordH, with this method's name appended to the
        ' form caption for the error report.
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " - CreaRecordL", False) <> "N" Then Resume Next
        End
    End Sub
#End Region
    '---------------------------------------------------------------------------------------------------------------------------------
End Class
