' Adds one row to the in-memory G4 table and removes single rows from the H, D, L, G1, G2, G3 and
' G4 tables, all held in DataSets shared with the rest of frmModello. The new G4 row is filled
' from form state: the ID label, CodAnaAzienda, Dato(1) and the form-level DB/DC fields of the
' same names as the columns. Each delete routine builds a temporary filtered BindingSource,
' deletes the first matching row that is not already deleted, and for H, L and G1 decrements the
' count shown in a label. Every routine shares one error path that re-enables the form, closes the
' wait splash, and lets GestioneERRORE choose between resuming and ending the program.
Imports System.Data
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports System.Windows.Forms
Imports DevExpress.XtraSplashScreen
Imports System.Math

Partial Public Class frmModello
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    '''************************************************************
    ''' <summary>
    ''' CreaRecordG4
    ''' </summary>
    Public Sub CreaRecordG4(ByVal crG4Progressivo As Long, ByVal crG4Modulo As Long)

        ' Any runtime error jumps to Errore; if the handler resumes, execution continues after the
        ' failing assignment, so one bad field is skipped and the rest of the row is still filled.
        On Error GoTo Errore

        ' The row is attached to the table before any value is set, so it already sits in Rows
        ' with state Added; a failure later leaves a partly filled row in dsG4.
        Dim drG4 As DataRow = dsG4.Tables("G4").NewRow

        dsG4.Tables("G4").Rows.Add(drG4)

        ' BeginEdit buffers the assignments below as proposed values until EndEdit.
        drG4.BeginEdit()

        ' CLng raises an error if the label text is not numeric, which sends control to Errore
        ' with the ID column left unset.
        drG4("ID") = CLng(lblID.Text)
        drG4("PROGRESSIVO") = crG4Progressivo
        drG4("CodiceAz") = CodAnaAzienda
        ' The CF column takes element 1 of Dato.
        drG4("CF") = Dato(1)
        drG4("MODULO") = crG4Modulo

        ' From here each column is copied from the form-level field with the identical name;
        ' adding a column means adding both the field and a matching line here.
        drG4("DB602010") = DB602010
        drG4("DB603010") = DB603010
        drG4("DB604010") = DB604010
        drG4("DB605010") = DB605010
        drG4("DB606010") = DB606010
        drG4("DB607010") = DB607010
        drG4("DB608010") = DB608010
        drG4("DB609010") = DB609010

        drG4("DB001718") = DB001718
        drG4("DB001719") = DB001719
        drG4("DB001720") = DB001720
        drG4("DB001721") = DB001721
        drG4("DB001722") = DB001722
        drG4("DB001723") = DB001723
        drG4("DB001724") = DB001724
        drG4("DB001725") = DB001725
        drG4("DB001726") = DB001726
        drG4("DB001727") = DB001727
        drG4("DB001728") = DB001728

        drG4("DB001731") = DB001731
        drG4("DB001732") = DB001732
        drG4("DB001733") = DB001733
        drG4("DB001734") = DB001734
        drG4("DB001735") = DB001735
        drG4("DB001736") = DB001736
        drG4("DB001737") = DB001737
        drG4("DB001738") = DB001738
        drG4("DB001739") = DB001739
        drG4("DB001740") = DB001740
        drG4("DB001741") = DB001741

        drG4("DB001791") = DB001791
        drG4("DB001792") = DB001792
        drG4("DB001793") = DB001793
        drG4("DB001794") = DB001794
        drG4("DB001795") = DB001795
        drG4("DB001796") = DB001796
        drG4("DB001797") = DB001797
        drG4("DB001798") = DB001798
        drG4("DB001799") = DB001799
        drG4("DB001800") = DB001800
        drG4("DB001801") = DB001801
        drG4("DB001802") = DB001802
        drG4("DB001803") = DB001803
        drG4("DB001804") = DB001804
        drG4("DB001805") = DB001805

        drG4("DC001053") = DC001053
        drG4("DC001054") = DC001054
        drG4("DC001055") = DC001055
        drG4("DC001056") = DC001056
        drG4("DC001057") = DC001057
        drG4("DC001058") = DC001058
        drG4("DC001059") = DC001059
        drG4("DC001060") = DC001060
        drG4("DC001061") = DC001061
        drG4("DC001062") = DC001062
        drG4("DC001063") = DC001063
        drG4("DC001064") = DC001064
        drG4("DC001065") = DC001065
        drG4("DC001066") = DC001066
        drG4("DC001067") = DC001067
        drG4("DC001068") = DC001068
        drG4("DC001069") = DC001069
        drG4("DC001070") = DC001070
        drG4("DC001071") = DC001071
        drG4("DC001072") = DC001072
        drG4("DC001073") = DC001073
        drG4("DC001074") = DC001074
        drG4("DC001075") = DC001075

        ' EndEdit turns the buffered values into the row's current values.
        drG4.EndEdit()

        ' Leaves before the handler so the normal path never runs the error code.
        Exit Sub

Errore:
        ' Re-enables the form and closes the wait splash if visible, so an error does not leave
        ' the form disabled behind a splash.
        Enabled = True
        If SplashScreenManagerAttesa.IsSplashFormVisible = True Then
            SplashScreenManagerAttesa.CloseWaitForm()
        End If
        ' Any answer other than "N" resumes at the statement after the one that failed; "N" falls
        ' through to End, which terminates the whole application.
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " - CreaRecordG4", False) <> "N" Then
            Resume Next
        End If
        End

    End Sub

    '''************************************************************
    ''' <summary>
    ''' EliminaRecordH
    ''' </summary>
    Public Sub EliminaRecordH(ByVal erhProgressivo As Long, ByVal erhModulo As Long)

        On Error GoTo Errore

        ' A new BindingSource over table H is used only to get a filtered view without touching
        ' any bound grid's position or filter.
        Dim bs As New BindingSource
        bs.DataSource = dsH
        bs.DataMember = "H"
        ' The filter is a DataView expression built from the numbers, e.g. progressive 12 and
        ' module 3 give "PROGRESSIVO =12 AND MODULO=3".
        bs.Filter = "PROGRESSIVO =" & erhProgressivo & " AND MODULO=" & erhModulo & ""

        Dim dr As DataRowView
        ' With no match, Count is 0, the loop body never runs, nothing is deleted and the counter
        ' is left unchanged.
        For i As Integer = 0 To bs.Count - 1
            dr = CType(bs.Item(i), DataRowView)
            If dr.Row.RowState <> DataRowState.Deleted Then
                ' Deleting a row still in state Added removes it from the table; a row loaded from
                ' the database is only marked Deleted.
                dr.Delete()
                ' The visible count drops by one per deleted row, e.g. "5" becomes 4; non-numeric
                ' label text raises an error and goes to Errore.
                lblNH.Text = CInt(lblNH.Text) - 1      'contatore dei record memorizzati
                ' Only the first live match is deleted; further rows with the same keys stay in
                ' the table.
                Exit For
            End If
        Next
        Exit Sub

Errore:
        Enabled = True
        If SplashScreenManagerAttesa.IsSplashFormVisible = True Then
            SplashScreenManagerAttesa.CloseWaitForm()
        End If
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " - EliminaRecordH", False) <> "N" Then
            Resume Next
        End If
        End
    End Sub

    '''************************************************************
    ''' <summary>
    ''' EliminaRecordD
    ''' </summary>
    Public Sub EliminaRecordD(ByVal erhProgressivo As Long)

        On Error GoTo Errore

        Dim bs As New BindingSource
        bs.DataSource = dsD
        bs.DataMember = "D"
        ' D is matched on the progressive number alone, so the first row with that number is
        ' deleted whatever its module, and no counter is updated.
        bs.Filter = "PROGRESSIVO =" & erhProgressivo & ""

        Dim dr As DataRowView
        For i As Integer = 0 To bs.Count - 1
            dr = CType(bs.Item(i), DataRowView)
            If dr.Row.RowState <> DataRowState.Deleted Then
                dr.Delete()
                Exit For
            End If
        Next
        Exit Sub

Errore:
        Enabled = True
        If SplashScreenManagerAttesa.IsSplashFormVisible = True Then
            SplashScreenManagerAttesa.CloseWaitForm()
        End If
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " - EliminaRecordD", False) <> "N" Then
            Resume Next
        End If
        End

    End Sub

    '''************************************************************
    ''' <summary>
    ''' EliminaRecordL
    ''' </summary>
    Public Sub EliminaRecordL(ByVal erhProgressivo As Long, ByVal erhModulo As Long)

        On Error GoTo Errore

        Dim bs As New BindingSource
        bs.DataSource = dsL
        bs.DataMember = "L"
        bs.Filter = "PROGRESSIVO =" & erhProgressivo & " AND MODULO=" & erhModulo & ""

        Dim dr As DataRowView
        For i As Integer = 0 To bs.Count - 1
            dr = CType(bs.Item(i), DataRowView)
            If dr.Row.RowState <> DataRowState.Deleted Then
                dr.Delete()
                ' Keeps the L counter label in step with the row just deleted, as lblNH does for
                ' H.
                lblNL.Text = CInt(lblNL.Text) - 1      'contatore dei record memorizzati
                Exit For
            End If
        Next
        Exit Sub

Errore:
        Enabled = True
        If SplashScreenManagerAttesa.IsSplashFormVisible = True Then
            SplashScreenManagerAttesa.CloseWaitForm()
        End If
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " - EliminaRecordL", False) <> "N" Then
            Resume Next
        End If
        End
    End Sub


    ''' <summary>
    ''' Removes the first live G1 row with the given progressive number and module, decrementing the
    ''' lblNG counter.
    ''' </summary>
    Public Sub EliminaRecordG1(ByVal erg1Progressivo As Long, ByVal erg1Modulo As Long)

        On Error GoTo Errore

        Dim bs As New BindingSource
        bs.DataSource = dsG1
        bs.DataMember = "G1"
        bs.Filter = "PROGRESSIVO =" & erg1Progressivo & " AND MODULO=" & erg1Modulo & ""

        Dim dr As DataRowView
        For i As Integer = 0 To bs.Count - 1
            dr = CType(bs.Item(i), DataRowView)
            If dr.Row.RowState <> DataRowState.Deleted Then
                dr.Delete()
                ' lblNG is the only counter in the G routines; G2, G3 and G4 deletions leave every
                ' label unchanged.
                lblNG.Text = CInt(lblNG.Text) - 1      'contatore dei record memorizzati
                Exit For
            End If
        Next
        Exit Sub

Errore:
        Enabled = True
        If SplashScreenManagerAttesa.IsSplashFormVisible = True Then
            SplashScreenManagerAttesa.CloseWaitForm()
        End If
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " - EliminaRecordG1", False) <> "N" Then
            Resume Next
        End If
        End
    End Sub


    ''' <summary>
    ''' Same filtered single-row delete as above, applied to table G2 in dsG2, with no counter
    ''' update.
    ''' </summary>
    Public Sub EliminaRecordG2(ByVal erg2Progressivo As Long, ByVal erg2Modulo As Long)

        On Error GoTo Errore

        Dim bs As New BindingSource
        bs.DataSource = dsG2
        bs.DataMember = "G2"
        bs.Filter = "PROGRESSIVO =" & erg2Progressivo & " AND MODULO=" & erg2Modulo & ""

        Dim dr As DataRowView
        For i As Integer = 0 To bs.Count - 1
            dr = CType(bs.Item(i), DataRowView)
            If dr.Row.RowState <> DataRowState.Deleted Then
                dr.Delete()
                Exit For
            End If
        Next
        Exit Sub

Errore:
        Enabled = True
        If SplashScreenManagerAttesa.IsSplashFormVisible = True Then
            SplashScreenManagerAttesa.CloseWaitForm()
        End If
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " - EliminaRecordG2", False) <> "N" Then
            Resume Next
        End If
        End
    End Sub

    ''' <summary>
    ''' Same filtered single-row delete, applied to table G3 in dsG3, with no counter update.
    ''' </summary>
    Public Sub EliminaRecordG3(ByVal erg3Progressivo As Long, ByVal erg3Modulo As Long)

        On Error GoTo Errore

        Dim bs As New BindingSource
        bs.DataSource = dsG3
        bs.DataMember = "G3"
        bs.Filter = "PROGRESSIVO =" & erg3Progressivo & " AND MODULO=" & erg3Modulo & ""

        Dim dr As DataRowView
        For i As Integer = 0 To bs.Count - 1
            dr = CType(bs.Item(i), DataRowView)
            If dr.Row.RowState <> DataRowState.Deleted Then
                dr.Delete()
                Exit For
            End If
        Next
        Exit Sub

Errore:
        Enabled = True
        If SplashScreenManagerAttesa.IsSplashFormVisible = True Then
            SplashScreenManagerAttesa.CloseWaitForm()
        End If
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " - EliminaRecordG3", False) <> "N" Then
            Resume Next
        End If
        End
    End Sub

    ''' <summary>
    ''' Removes the first live G4 row whose PROGRESSIVO and MODULO match, the counterpart of the row
    ''' that CreaRecordG4 adds with the same two values.
    ''' </summary>
    Public Sub EliminaRecordG4(ByVal erg4Progressivo As Long, ByVal erg4Modulo As Long)

        On Error GoTo Errore

        Dim bs As New BindingSource
        bs.DataSource = dsG4
        bs.DataMember = "G4"
        bs.Filter = "PROGRESSIVO =" & erg4Progressivo & " AND MODULO=" & erg4Modulo & ""

        Dim dr As DataRowView
        For i As Integer = 0 To bs.Count - 1
            dr = CType(bs.Item(i), DataRowView)
            If dr.Row.RowState <> DataRowState.Deleted Then
                dr.Delete()
                Exit For
            End If
        Next
        Exit Sub

Errore:
        Enabled = True
        If SplashScreenManagerAttesa.IsSplashFormVisible = True Then
            SplashScreenManagerAttesa.CloseWaitForm()
        End If
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " - EliminaRecordG4", False) <> "N" Then
            ' As in every routine here, resuming after an error inside the loop continues with the
            ' next statement, so the loop can go on to later rows.
            Resume Next
        End If
        End
    End Sub

End Class
