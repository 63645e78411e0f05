' Builds one record of the in-memory "G3" table in dsG3 from the form's current state.
' CreaRecordG3 appends a new row and stamps it with the identifier shown in lblID, the caller's
' progressive and module numbers, the company code and Dato(1). It then copies each listed DC, DF
' and DN field, plus ANNOTAZIONI, into the column of the same name. Those fields must already hold
' the record's values before the call, because the routine reads them as they stand and changes
' none of them. Errors go to GestioneERRORE, whose answer decides between resuming and ending the
' program.
Imports ChilkatDotNet48
Imports System.ComponentModel
Imports DevExpress.LookAndFeel
Imports DevExpress.Data
Imports DevExpress.XtraScheduler.Reporting
Imports DevExpress.XtraSpreadsheet
Imports DevExpress.Spreadsheet
Imports DevExpress.XtraSpreadsheet.API.Native
Imports RegistrazioneCU2026.clsCrypto
Imports RegistrazioneCU2026

Partial Public Class frmModello
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

#Region "Stampa"

#Region "Crea Dataset"

    ''' <summary>
    ''' crg3Progressivo and crg3Modulo are written straight into the PROGRESSIVO and MODULO columns.
    ''' Each call adds one row, and nothing here checks for an existing row, so calling twice with
    ''' the same pair (say 1 and 1) leaves two rows with those values.
    ''' </summary>
    Public Sub CreaRecordG3(ByVal crg3Progressivo As Long, ByVal crg3Modulo As Long)
        ' Any failure below jumps to Errore, and the handler can answer with Resume Next. In that
        ' case the failing assignment is skipped and the rest of the row is still filled.
        On Error GoTo Errore

        ' NewRow creates a row with the G3 schema and column defaults but does not attach it yet.
        ' If there is no "G3" table, the error is raised here and reaches the handler before
        ' anything is added.
        Dim DR As DataRow = dsG3.Tables("G3").NewRow

        ' The row is attached before any value is set, so it stays in the table even if a later
        ' assignment fails. When the handler resumes, a skipped column keeps its default, which is
        ' DBNull unless the schema sets one.
        dsG3.Tables("G3").Rows.Add(DR)

        ' On an attached row, BeginEdit holds the new values as proposed and defers change events
        ' and constraint checks until EndEdit.
        DR.BeginEdit()
        ' CLng converts the label text. A blank or non-numeric label raises a conversion error,
        ' handled like any other, and ID keeps its default if the run resumes.
        DR.Item("ID") = CLng(lblID.Text)
        DR.Item("PROGRESSIVO") = crg3Progressivo
        DR.Item("CodiceAz") = CodAnaAzienda
        ' CodAnaAzienda and Dato(1) are taken as currently set, and nothing here validates them.
        DR.Item("CF") = Dato(1)
        DR.Item("MODULO") = crg3Modulo
        'Dati
        DR.Item("DC001012") = DC001012
        ' Each column is filled from the field with the identical name. A name absent from the G3
        ' schema, or a value the column's type cannot take, raises an error on that line, and if
        ' resumed the run moves on to the next assignment. Any G3 column that no line here assigns
        ' keeps its default.
        DR.Item("DC001A13") = DC001A13
        DR.Item("DC001B13") = DC001B13
        DR.Item("DC001014") = DC001014
        DR.Item("DC001015") = DC001015
        DR.Item("DC001016") = DC001016
        DR.Item("DC001017") = DC001017
        DR.Item("DC001018") = DC001018
        DR.Item("DC001019") = DC001019
        DR.Item("DC001020") = DC001020
        DR.Item("DC001021") = DC001021
        DR.Item("DC001022") = DC001022
        DR.Item("DC001023") = DC001023
        DR.Item("DC001024") = DC001024
        DR.Item("DC001025") = DC001025
        DR.Item("DC001026") = DC001026
        DR.Item("DC001027") = DC001027
        DR.Item("DC001028") = DC001028
        DR.Item("DC001029") = DC001029
        DR.Item("DC001030") = DC001030
        DR.Item("DC001031") = DC001031
        DR.Item("DC001032") = DC001032
        DR.Item("DC001033") = DC001033
        DR.Item("DC001034") = DC001034
        DR.Item("DC001035") = DC001035
        DR.Item("DC001036") = DC001036
        DR.Item("DC001037") = DC001037
        DR.Item("DC001038") = DC001038
        DR.Item("DC001039") = DC001039
        DR.Item("DC001040") = DC001040
        DR.Item("DC001041") = DC001041
        DR.Item("DC001042") = DC001042
        DR.Item("DC001043") = DC001043
        DR.Item("DC001044") = DC001044
        DR.Item("DC001045") = DC001045
        DR.Item("DC001046") = DC001046
        DR.Item("DC001047") = DC001047
        DR.Item("DC001048") = DC001048
        DR.Item("DC001049") = DC001049
        DR.Item("DC001050") = DC001050
        DR.Item("DC001051") = DC001051
        DR.Item("DC001052") = DC001052
        DR.Item("DC001076") = DC001076
        DR.Item("DC001077") = DC001077
        DR.Item("DC001078") = DC001078
        DR.Item("DC001079") = DC001079
        DR.Item("DC001080") = DC001080
        DR.Item("DC001081") = DC001081
        DR.Item("DC001082") = DC001082
        DR.Item("DC001083") = DC001083
        DR.Item("DC001084") = DC001084
        DR.Item("DC001085") = DC001085
        DR.Item("DC001086") = DC001086
        DR.Item("DC001087") = DC001087
        DR.Item("DC001088") = DC001088
        DR.Item("DC001091") = DC001091
        DR.Item("DC001092") = DC001092
        DR.Item("DC001093") = DC001093
        DR.Item("DC001094") = DC001094
        DR.Item("DC001095") = DC001095
        DR.Item("DC001096") = DC001096
        ' The DF block follows the same one-to-one pattern. Paired names such as DF001A20 and
        ' DF001B20 are separate columns, each assigned from its own field.
        DR.Item("DF001801") = DF001801
        DR.Item("DF001802") = DF001802
        DR.Item("DF001803") = DF001803
        DR.Item("DF001804") = DF001804
        DR.Item("DF001805") = DF001805
        DR.Item("DF001806") = DF001806
        DR.Item("DF001807") = DF001807
        DR.Item("DF001808") = DF001808
        DR.Item("DF001809") = DF001809
        DR.Item("DF001810") = DF001810
        DR.Item("DF001811") = DF001811
        DR.Item("DF001812") = DF001812
        DR.Item("DF001813") = DF001813
        DR.Item("DF001814") = DF001814
        DR.Item("DF001815") = DF001815
        DR.Item("DF001816") = DF001816
        DR.Item("DF001817") = DF001817
        DR.Item("DF001818") = DF001818
        DR.Item("DF001819") = DF001819
        DR.Item("DF001A20") = DF001A20
        DR.Item("DF001B20") = DF001B20
        DR.Item("DF001A21") = DF001A21
        DR.Item("DF001B21") = DF001B21
        DR.Item("DF001A22") = DF001A22
        DR.Item("DF001B22") = DF001B22
        DR.Item("DF001823") = DF001823
        DR.Item("DF001824") = DF001824
        DR.Item("DF001825") = DF001825
        DR.Item("DF001826") = DF001826
        DR.Item("DF001827") = DF001827
        DR.Item("DF001828") = DF001828
        DR.Item("DF001829") = DF001829
        DR.Item("DF001830") = DF001830
        DR.Item("DF001831") = DF001831
        DR.Item("DF001832") = DF001832
        DR.Item("DF001833") = DF001833
        DR.Item("DF001834") = DF001834
        DR.Item("DF001A35") = DF001A35
        DR.Item("DF001B35") = DF001B35
        DR.Item("DF001A36") = DF001A36
        DR.Item("DF001B36") = DF001B36
        DR.Item("DF001A37") = DF001A37
        DR.Item("DF001B37") = DF001B37
        DR.Item("DF001838") = DF001838
        DR.Item("DF001839") = DF001839
        DR.Item("DF001840") = DF001840
        DR.Item("DF001841") = DF001841
        DR.Item("DF001842") = DF001842
        DR.Item("DF001843") = DF001843
        DR.Item("DF001844") = DF001844
        DR.Item("DF001845") = DF001845
        DR.Item("DF001846") = DF001846
        DR.Item("DF001847") = DF001847
        DR.Item("DF001848") = DF001848
        DR.Item("DF001849") = DF001849
        DR.Item("DF001850") = DF001850
        DR.Item("DF001851") = DF001851
        DR.Item("DF001852") = DF001852
        DR.Item("DF001853") = DF001853
        DR.Item("DF001854") = DF001854
        DR.Item("DF001855") = DF001855
        DR.Item("DF001856") = DF001856
        DR.Item("DF001A57") = DF001A57
        DR.Item("DF001B57") = DF001B57
        DR.Item("DF001A58") = DF001A58
        DR.Item("DF001B58") = DF001B58
        DR.Item("DF001A59") = DF001A59
        DR.Item("DF001B59") = DF001B59
        DR.Item("DF001860") = DF001860
        DR.Item("DF001861") = DF001861
        DR.Item("DF001862") = DF001862
        DR.Item("DF001863") = DF001863
        DR.Item("DF001864") = DF001864
        DR.Item("DF001865") = DF001865
        DR.Item("DF001866") = DF001866
        DR.Item("DF001867") = DF001867
        DR.Item("DF001868") = DF001868
        DR.Item("DF001869") = DF001869
        DR.Item("DF001870") = DF001870
        DR.Item("DF001871") = DF001871
        DR.Item("DF001872") = DF001872
        DR.Item("DF001873") = DF001873
        DR.Item("DF001874") = DF001874
        DR.Item("DF001A75") = DF001A75
        DR.Item("DF001B75") = DF001B75
        DR.Item("DF001876") = DF001876
        DR.Item("DF001877") = DF001877
        DR.Item("DF001878") = DF001878
        DR.Item("DF001879") = DF001879
        DR.Item("DF001880") = DF001880
        DR.Item("DF001881") = DF001881
        DR.Item("DF001882") = DF001882
        DR.Item("DF001A83") = DF001A83
        DR.Item("DF001B83") = DF001B83
        DR.Item("DF001884") = DF001884
        DR.Item("DF001885") = DF001885
        DR.Item("DF001886") = DF001886
        DR.Item("DF001887") = DF001887
        DR.Item("DF001888") = DF001888
        DR.Item("DF001889") = DF001889
        DR.Item("DF001890") = DF001890
        DR.Item("DF001891") = DF001891
        DR.Item("DF001892") = DF001892
        DR.Item("DF001893") = DF001893
        DR.Item("DF001894") = DF001894
        DR.Item("DF001895") = DF001895
        DR.Item("DF001A96") = DF001A96
        DR.Item("DF001B96") = DF001B96
        DR.Item("DF001A97") = DF001A97
        DR.Item("DF001B97") = DF001B97
        DR.Item("DF001898") = DF001898
        DR.Item("DF001899") = DF001899
        DR.Item("DF001900") = DF001900
        DR.Item("DF001901") = DF001901
        DR.Item("DF001902") = DF001902
        DR.Item("DF001903") = DF001903
        DR.Item("DF001904") = DF001904
        DR.Item("DF001905") = DF001905
        DR.Item("DF001906") = DF001906
        DR.Item("DF001907") = DF001907
        DR.Item("DF001908") = DF001908
        DR.Item("DF001909") = DF001909
        DR.Item("DF001910") = DF001910
        DR.Item("DF001911") = DF001911
        DR.Item("DF001912") = DF001912
        DR.Item("DF001913") = DF001913
        DR.Item("DF001914") = DF001914
        DR.Item("DF001915") = DF001915
        DR.Item("DF001916") = DF001916
        DR.Item("DF001917") = DF001917
        DR.Item("DF001920") = DF001920
        ' The DN values complete the numbered data. The order of these assignments does not change
        ' the result, since each one writes an independent column.
        DR.Item("DN001001") = DN001001
        DR.Item("DN001002") = DN001002
        DR.Item("DN001003") = DN001003
        DR.Item("DN001004") = DN001004
        DR.Item("DN001005") = DN001005
        DR.Item("DN001006") = DN001006
        DR.Item("DN001007") = DN001007
        DR.Item("DN001008") = DN001008
        DR.Item("DN001009") = DN001009
        DR.Item("DN001010") = DN001010
        DR.Item("DN001011") = DN001011
        DR.Item("DN001012") = DN001012
        DR.Item("DN001013") = DN001013
        DR.Item("DN001014") = DN001014
        DR.Item("DN001015") = DN001015
        DR.Item("DN001016") = DN001016
        DR.Item("DN001017") = DN001017
        DR.Item("DN001018") = DN001018
        DR.Item("DN001019") = DN001019
        DR.Item("DN001020") = DN001020
        DR.Item("DN001021") = DN001021
        DR.Item("DN001022") = DN001022
        DR.Item("DN001023") = DN001023
        DR.Item("DN001024") = DN001024
        DR.Item("DN001025") = DN001025
        DR.Item("DN001026") = DN001026
        DR.Item("DN001027") = DN001027
        DR.Item("DN001028") = DN001028
        DR.Item("DN001029") = DN001029
        DR.Item("DN001030") = DN001030
        DR.Item("DN001031") = DN001031
        DR.Item("DN001032") = DN001032
        DR.Item("DN001033") = DN001033
        DR.Item("DN001034") = DN001034
        DR.Item("DN001035") = DN001035
        DR.Item("DN001036") = DN001036
        DR.Item("DN001037") = DN001037
        DR.Item("DN001038") = DN001038
        DR.Item("DN001039") = DN001039
        DR.Item("DN001040") = DN001040
        DR.Item("DN001041") = DN001041
        DR.Item("DN001042") = DN001042
        DR.Item("DN001043") = DN001043
        DR.Item("DN001044") = DN001044
        DR.Item("DN001045") = DN001045
        DR.Item("DN001046") = DN001046
        DR.Item("DN001047") = DN001047
        DR.Item("DN001048") = DN001048
        DR.Item("DN001049") = DN001049
        DR.Item("DN001050") = DN001050
        DR.Item("DN001051") = DN001051
        DR.Item("DN001052") = DN001052
        DR.Item("DN001053") = DN001053
        DR.Item("DN001054") = DN001054
        DR.Item("DN001055") = DN001055
        DR.Item("DN001056") = DN001056
        ''Vari
        DR.Item("ANNOTAZIONI") = ANNOTAZIONI
        ' EndEdit commits the proposed values and runs the deferred constraint checks. A violation
        ' raised here also goes to the handler, and resuming then continues at Exit Sub.
        DR.EndEdit()
        ' Exit Sub keeps the normal path from falling into the error block below.
        Exit Sub
Errore:
        ' The handler re-enables the form and closes the wait form if one is showing, so the
        ' interface is usable while GestioneERRORE reports the problem.
        Me.Enabled = True
        If SplashScreenManagerAttesa.IsSplashFormVisible Then SplashScreenManagerAttesa.CloseWaitForm()
        ' GestioneERRORE gets the error number, its text and a context string made of the form
        ' caption plus the routine name. Any answer other than "N" resumes at the statement after
        ' the failing one. "N" reaches End, which stops the whole application at once rather than
        ' returning to the caller.
        If GestioneERRORE(Err.Number, Err.Description, Me.Text + " - CreaRecordG3", False) <> "N" Then
            Resume Next
        End If
        End
    End Sub

#End Region

#End Region


End Class
