Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraRichEdit.Commands
Imports System.ComponentModel

Imports System.Windows.Forms
Imports ADODB
Imports System.IO.StreamWriter
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrinting.Control
Imports DevExpress.XtraRichEdit.API.Native
Imports System.IO.Compression
Imports ControlliTelematici
Imports System.Security.Cryptography

Imports System.Drawing.Printing
Imports DevExpress.XtraGrid
Imports DevExpress.XtraReports

Imports DevExpress.LookAndFeel
Imports Microsoft.Office.Interop
Imports DevExpress.XtraReports.UI
Imports SKeyLicenzaCU2026

Imports DevExpress.BonusSkins
Imports DevExpress.Skins

Imports DevExpress.Utils.Svg
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraSpreadsheet
Imports DevExpress.Data.Filtering.Helpers
Imports DevExpress.Utils
Imports DevExpress.XtraTreeList
Imports DevExpress.XtraTreeList.Nodes
Imports DevExpress.Xpo.Logger.Transport
Imports DevExpress.XtraSpreadsheet.Import.OpenXml

Partial Public Class frmModello
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm


    '-----------------------------------------------------------------------------------------------------------------------------------------------------------------------
    Private Sub Salva()

        ' Writes the form to the database in a fixed order. The header goes to AB_FRONTESPIZIO
        ' first, then the contact data to CT, then the D, G1, G2, G3, G4, H and L tables. Each of
        ' those tables is emptied for this ID and filled again from its DataSet. Any runtime error
        ' jumps to Errore, which may resume at the statement after the one that failed, so one bad
        ' value does not stop the fields and tables that follow it.
        On Error GoTo Errore

        ' One Recordset serves every table in turn. ADO does not allow Open on a recordset that is
        ' already open, so each section must Close before the next Open, and that includes any
        ' section added later.
        Dim rs As New ADODB.Recordset

        Dim I As Integer



        ' The wait form is shown before anything else so that it covers the whole save. Both exits
        ' close it.
        SplashScreenManagerAttesa.ShowWaitForm()
        ' The caption and description are set once here and never changed while the sections run.
        ' The wait form therefore shows the same text from the header write to the last L row, and
        ' it gives no sign of which table is being saved at any moment.
        SplashScreenManagerAttesa.SetWaitFormCaption("Salvataggio in corso")
        SplashScreenManagerAttesa.SetWaitFormDescription("Attendere prego...")


        ' The autosave timer is stopped so its Tick cannot start another save while DoEvents lets
        ' messages through below. Nothing in this method turns it on again, on either exit path.
        TimerAutoSalvataggio.Enabled = False


        ' Disabling the form keeps the user from editing the grids while DoEvents lets messages
        ' through. Both the normal exit and Errore set it back to True.
        Me.Enabled = False

        ' Everything from the header write to the last L row runs in one transaction on Base.
        ' CommitTrans at the end makes all of it permanent together. RollbackTrans on the error
        ' path undoes the deletes and inserts done so far, so the tables are not left with a
        ' header whose child rows were deleted but not yet written again. BeginTrans comes after
        ' the form is disabled, so the controls read below cannot change while the transaction is
        ' open.
        Base.BeginTrans()

        ' strTIPO is worked out before any recordset is opened and is written only just before the
        ' header Update. It is stored as the text "1" or "2", not as a number.
        Dim strTIPO As String

        ' TIPO_IMPEGNO is "1" unless the second option is checked. No other option state gives
        ' "2".
        strTIPO = "1"

        If optTIPO_IMPEGNO_2.Checked = True Then

            strTIPO = "2"

        End If


        ' A blank or non-numeric ID is read as "0", which means a new header. This also keeps the
        ' text concatenated into every "WHERE ID=" clause below numeric.
        If Trim(lblID.Text) = "" Then

            ' The replacement goes into the label itself, not into a local variable. Every later
            ' test for "0", every CLng and every WHERE clause reads lblID.Text, so they all see
            ' the same value the header branch used, and the user sees "0" on screen if the save
            ' stops before the new ID is read back.
            lblID.Text = "0"

        End If

        ' This second test catches text that is not blank but is not a number either. Example: a
        ' label holding "12a" passes the blank test, fails IsNumeric and becomes "0". The header
        ' then takes the AddNew path as a new record, and the row with ID 12 is not updated. A
        ' label made blank by the first test already holds "0" here, which passes.
        If Not IsNumeric(lblID.Text) Then

            lblID.Text = "0"

        End If

        ' "0" is the only value that inserts directly. Any other ID is looked up first.
        If lblID.Text = "0" Then


            ' The table is opened unfiltered only to get an updatable recordset for AddNew. None
            ' of its existing rows are read or changed.
            Call rs.Open("SELECT * FROM AB_FRONTESPIZIO", Base, ADODB.CursorTypeEnum.adOpenDynamic, ADODB.LockTypeEnum.adLockOptimistic)

            ' AddNew places the recordset on a new, empty row. The assignments below fill it, and
            ' nothing reaches the table until rs.Update. The header's ID field is never assigned
            ' in this method, so its value is whatever the table gives the new row, which is why
            ' lblID is read back from the recordset after Update.
            Call rs.AddNew()


        Else

            ' The ID is concatenated into the query as text, and it is numeric because of the
            ' checks above.
            Call rs.Open("SELECT * FROM AB_FRONTESPIZIO WHERE ID=" & lblID.Text & "", Base, ADODB.CursorTypeEnum.adOpenDynamic, ADODB.LockTypeEnum.adLockOptimistic)


            ' If no header has this ID, a new row is added instead of failing. lblID is set to
            ' "0" here, so the new header's ID is read back after Update.
            If rs.EOF Then

                ' The recordset opened with the WHERE filter is empty at this point, but AddNew
                ' still inserts into AB_FRONTESPIZIO. The WHERE clause only limits which rows are
                ' read, not which rows can be added, so the new header is not tied to the ID that
                ' was searched for.
                rs.AddNew()

                ' Example: lblID holds "57" and no header has that ID. A new row is added, the
                ' label becomes "0", and after Update it holds the ID the table gave the new row.
                ' Every CT, D, G1 to G4, H and L row is then saved under that new ID and not under
                ' 57.
                lblID.Text = "0"

            End If


        End If

        ' Every table written in this method gets the same CodiceAZ, taken from CodAnaAzienda.
        rs.Fields("CodiceAZ").Value = CodAnaAzienda


        ' The header's TIPOINVIO is overwritten from TipoModello on every save. If TipoModello
        ' changes between two saves of the same record, the second save replaces the stored value,
        ' and the header does not keep the value it had.
        rs.Fields("TIPOINVIO").Value = TipoModello

        ' Every save resets both protocol fields to these fixed values, replacing what the row
        ' held before.
        rs.Fields("PROTOCOLLO_SOST_ANN").Value = "0"

        rs.Fields("PROTOCOLLO").Value = "000000"


        ' NG, NH and NL are stored from the label text as it is shown.
        rs.Fields("NG").Value = lblNG.Text
        ' The label texts are handed to the recordset without conversion, so the column type
        ' decides how the text is taken. Text the column cannot accept fails at that assignment
        ' and goes to Errore. If the user resumes, that field keeps whatever the row already held,
        ' or the table's default for a new row.
        rs.Fields("NH").Value = lblNH.Text
        rs.Fields("NL").Value = lblNL.Text


        ' Only an uppercase "X" counts. Any other text, including "x" or an empty label, stores
        ' False here and also deletes the CT row further down.
        If lblCT.Text = "X" Then

            rs.Fields("CT").Value = True

        Else

            ' The False branch and the deletion of the CT row further down both follow from the
            ' same test on lblCT.Text. Within one save the header flag and the presence of a CT
            ' row for this ID therefore always agree.
            rs.Fields("CT").Value = False

        End If

        ' DATAIMPEGNO is copied from the text box with no IsDate test, unlike DATACREAZIONEMOD
        ' below. An empty box passes an empty string rather than Null, and turning the text into
        ' the column's type is left to the recordset and the column.
        rs.Fields("DATAIMPEGNO").Value = txtDATAIMPEGNO.Text


        ' IMPEGNO is decided on the trimmed text, but DATAIMPEGNO is stored untrimmed. A field
        ' holding only spaces gives IMPEGNO False while the spaces are still saved.
        If Trim(txtDATAIMPEGNO.Text) = "" Then

            rs.Fields("IMPEGNO").Value = False

        Else


            rs.Fields("IMPEGNO").Value = True

        End If

        ' INVIATO is forced to False on every save, including saves of an existing header. Saving
        ' a record that was marked as sent therefore clears that mark.
        rs.Fields("INVIATO").Value = False

        ' FIRMA stores the check box state as a Boolean. It is not tied to DATAFIRMA in any way,
        ' so a ticked box with an empty date, or a date with the box clear, is stored as it is.
        rs.Fields("FIRMA").Value = chkFIRMA.Checked

        ' DATAFIRMA, FIRMASTINT and FIRMAST are copied as raw text. They are not trimmed and not
        ' tested as dates or codes in this method, so any leading or trailing spaces typed by the
        ' user reach the table.
        rs.Fields("DATAFIRMA").Value = txtDATAFIRMA.Text
        rs.Fields("FIRMASTINT").Value = txtFIRMASTINT.Text
        rs.Fields("FIRMAST").Value = txtFIRMAST.Text

        ' Only the exact empty string maps to 0. Any other text goes through CInt. A fraction is
        ' rounded half to even, so "2.5" gives 2 and "3.5" gives 4. Text that is not a number,
        ' even a single space, raises an error and goes to Errore.
        If lblEVENTIECCEZIONALI.Text = "" Then
            ' EVENTIECCEZIONALI gets the number 0 rather than Null when the label is empty. A
            ' header saved with the label never filled therefore still has a numeric value in this
            ' column.
            rs.Fields("EVENTIECCEZIONALI").Value = 0
        Else

            ' CInt also raises an overflow error for values outside the Integer range. Example:
            ' "40000" is numeric but exceeds 32767, so this line fails and goes to Errore the same
            ' way as text that is not a number. If the user resumes, the field is left unset for
            ' this save.
            rs.Fields("EVENTIECCEZIONALI").Value = CInt(lblEVENTIECCEZIONALI.Text)

        End If

        ' When the label holds no parsable date, the creation date becomes today with the time
        ' dropped. FormatDateTime with vbShortDate keeps only the date part, so a save at 15:42
        ' stores today at 00:00.
        If IsDate(lblDATACREAZIONEMOD.Text) Then

            ' IsDate and CDate follow the same current-culture rules, so any text that passed the
            ' test above converts here without error. Once a creation date sits in the label,
            ' every later save stores that same date again, and only an unparsable or empty label
            ' gets today.
            rs.Fields("DATACREAZIONEMOD").Value = CDate(lblDATACREAZIONEMOD.Text)

        Else

            rs.Fields("DATACREAZIONEMOD").Value = CDate(FormatDateTime(Now, vbShortDate))

        End If

        ' The position of this assignment among the header fields has no effect, because nothing
        ' is sent until Update. It simply has to come before the Update call below.
        rs.Fields("TIPO_IMPEGNO").Value = strTIPO

        ' The header must be stored before any other table is touched, because every CT, D, G1 to
        ' G4, H and L row below takes its ID from it.
        rs.Update()

        ' For a new header the ID exists only after Update, so it must be read here, before Close.
        ' From now on lblID holds it, and every later child row and delete uses this value. Only
        ' "0" is replaced, so an existing ID is never overwritten.
        If lblID.Text = "0" Then lblID.Text = rs.Fields("ID").Value

        ' After Close the same Recordset object is kept and opened again by every later section.
        ' Fields of a closed recordset cannot be read, which is why the new ID is copied into
        ' lblID on the line above and not afterwards.
        rs.Close()

        ' The CT row is keyed by the header ID. It is opened by that ID and added only if missing,
        ' so repeated saves update the same row instead of adding new ones.
        If lblCT.Text = "X" Then

            ' The CT query uses the ID in lblID, which by now is the real header ID for a new
            ' record as well. On a first save with CT marked, the query finds no row and one is
            ' added with that ID.
            Call rs.Open("SELECT * FROM CT WHERE ID=" & lblID.Text & "", Base, ADODB.CursorTypeEnum.adOpenDynamic, ADODB.LockTypeEnum.adLockOptimistic)

            If rs.EOF Then rs.AddNew()

            ' ID and CodiceAZ are written on update as well as on insert, so the row always
            ' carries the current header ID and company.
            rs.Fields("ID").Value = CLng(lblID.Text)
            rs.Fields("CodiceAZ").Value = CodAnaAzienda

            ' CELLULARE and EMAIL are copied as typed, with no format test in this method. An
            ' empty text box stores an empty string, not Null.
            rs.Fields("CELLULARE").Value = txtCELLULARE.Text
            rs.Fields("EMAIL").Value = txtEMAIL.Text

            ' FISCONLINE and FIRMASOSTITUTO are the only Boolean columns written to the CT row.
            ' Every other CT field here is text box content, copied as it is.
            rs.Fields("FISCONLINE").Value = chkFISCONLINE.Checked

            rs.Fields("CODSEDEENTRATEL").Value = txtCODSEDEENTRATEL.Text

            ' The INT-prefixed fields are stored in the same CT row as the fields above. They are
            ' kept or removed together with them: clearing lblCT deletes the whole row, so they
            ' cannot be kept on their own.
            rs.Fields("INTCF").Value = txtINTCF.Text
            rs.Fields("INTCODSEDEENTRATEL").Value = txtINTCODSEDEENTRATEL.Text

            rs.Fields("INTCELLULARE").Value = txtINTCELLULARE.Text
            rs.Fields("INTEMAIL").Value = txtINTEMAIL.Text
            rs.Fields("FIRMASOSTITUTO").Value = chkFIRMASOSTITUTO.Checked

            ' Update writes the CT row inside the transaction opened at the start. A failure here
            ' is handled by Errore like any other statement, and Close on the next line still runs
            ' if the user chooses to resume.
            rs.Update()
            rs.Close()

        Else

            ' When CT is not "X", the intermediary and contact data for this ID are removed. For a
            ' header saved for the first time nothing matches, and nothing is deleted.
            Base.Execute(strDELETE("SQL") & "CT WHERE ID=" & lblID.Text & "")

        End If

        '-----------------------------------------------------------------------------------------------
        'Coniugi
        '-----------------------------------------------------------------------------------------------
        If lblID.Text <> "0" Then


            ' Recipient rows are replaced, not updated. Every D row for this ID is deleted, and
            ' each surviving DataRow is inserted again. A column that is not assigned in the loop
            ' below is not carried over: the reinserted row gets whatever the table gives a new
            ' row. By now a new header has already put its ID in lblID, so this condition also
            ' holds for new records, and the delete simply matches nothing.
            Base.Execute(strDELETE("SQL") & "D WHERE ID=" & lblID.Text & "")

        End If

        ' Only the D section skips opening the table when there are no rows. The G1 to L sections
        ' open it anyway, and their loops then run zero times.
        If dsD.Tables("D").Rows.Count > 0 Then

            ' Nothing filters this SELECT, so the recordset covers the D rows of every header and
            ' every company. None of those rows are read or changed, and new rows are appended to
            ' it. The same open-without-filter pattern is repeated for every later child table.
            Call rs.Open("SELECT * FROM D", Base, ADODB.CursorTypeEnum.adOpenDynamic, ADODB.LockTypeEnum.adLockOptimistic)

            ' The loop walks Rows by index rather than through a filtered view. Inserts therefore
            ' follow the DataTable's own order, including rows added in the grid, which sit at the
            ' end of the collection.
            For I = 0 To dsD.Tables("D").Rows.Count - 1

                ' Rows.Item returns the row itself, not a copy. The Null fills further down
                ' therefore change the DataTable the grid is bound to, and not only the values
                ' sent to the database.
                Dim RowD As DataRow = dsD.Tables("D").Rows.Item(I)

                ' This reads as (RowState = Deleted) = False. Rows.Count still includes rows
                ' deleted in the grid until AcceptChanges is called. Reading Item on such a row
                ' raises DeletedRowInaccessibleException, so those rows must be skipped here.
                ' Their database rows are already gone through the delete above.
                If RowD.RowState = DataRowState.Deleted = False Then

                    ' Each kept row gets its own AddNew and Update pair. A row skipped as Deleted
                    ' never reaches AddNew, so no empty record is left pending in the recordset
                    ' when the loop moves on.
                    rs.AddNew()

                    ' Every child row takes the header ID from lblID. It is numeric by now, since
                    ' a blank or non-numeric value was replaced with "0" and a new header's ID was
                    ' read back after Update.
                    rs.Fields("ID").Value = CLng(lblID.Text)
                    rs.Fields("CodiceAZ").Value = CodAnaAzienda

                    ' PROGRESSIVO is copied as stored in the DataTable. Nothing here renumbers the
                    ' rows or checks for repeats.
                    rs.Fields("PROGRESSIVO").Value = RowD.Item("PROGRESSIVO")

                    ' Values go across as they are, DBNull included. A column that rejects Null
                    ' makes Update fail and sends control to Errore.
                    rs.Fields("CF").Value = RowD.Item("CF")
                    ' From here the columns are copied one to one by name. Each name must exist
                    ' both as a DataTable column and as a recordset field, or Item or Fields
                    ' raises an error that goes to Errore. Example: if a column is renamed in D
                    ' only, every recipient row fails at that line. On Resume Next the row is
                    ' saved without that column's value, and the remaining rows fail the same way.
                    rs.Fields("COGNOME").Value = RowD.Item("COGNOME")
                    rs.Fields("NOME").Value = RowD.Item("NOME")
                    rs.Fields("SESSO").Value = RowD.Item("SESSO")
                    ' DATANASCITA is passed as the DataRow holds it. No IsDate test is made here,
                    ' unlike the header's creation date, so a value the column cannot take fails
                    ' only at Update.
                    rs.Fields("DATANASCITA").Value = RowD.Item("DATANASCITA")
                    rs.Fields("COMUNENASCITA").Value = RowD.Item("COMUNENASCITA")
                    rs.Fields("PRNASCITA").Value = RowD.Item("PRNASCITA")
                    rs.Fields("CATECORIEPARTICOLARI").Value = RowD.Item("CATECORIEPARTICOLARI")
                    rs.Fields("EVENTIECCEZ").Value = RowD.Item("EVENTIECCEZ")
                    rs.Fields("CASIDIESCLUSIONE").Value = RowD.Item("CASIDIESCLUSIONE")
                    rs.Fields("STATOESTERO").Value = RowD.Item("STATOESTERO")
                    ' The 2025 and 2026 groups each have COMUNE, PR and CODICECOMUNE columns. All
                    ' six are copied on their own, so nothing here keeps the three values of one
                    ' group consistent with each other.
                    rs.Fields("COMUNE2025").Value = RowD.Item("COMUNE2025")
                    rs.Fields("PR2025").Value = RowD.Item("PR2025")
                    rs.Fields("CODICECOMUNE2025").Value = RowD.Item("CODICECOMUNE2025")

                    rs.Fields("COMUNE2026").Value = RowD.Item("COMUNE2026")
                    rs.Fields("PR2026").Value = RowD.Item("PR2026")
                    rs.Fields("CODICECOMUNE2026").Value = RowD.Item("CODICECOMUNE2026")

                    rs.Fields("RCF").Value = RowD.Item("RCF")

                    ' The E-prefixed columns are copied for every recipient, whatever STATOESTERO
                    ' holds. Whatever the DataRow carries in them, empty or not, is written as it
                    ' is.
                    rs.Fields("ECF").Value = RowD.Item("ECF")
                    rs.Fields("ELOCALITA").Value = RowD.Item("ELOCALITA")
                    rs.Fields("ELUOGOATTINENZA").Value = RowD.Item("ELUOGOATTINENZA")
                    rs.Fields("EINDIRIZZO").Value = RowD.Item("EINDIRIZZO")
                    rs.Fields("ECODICESTATO").Value = RowD.Item("ECODICESTATO")
                    rs.Fields("ENORESSHUMAKER").Value = RowD.Item("ENORESSHUMAKER")
                    rs.Fields("EFRONTALIERE").Value = RowD.Item("EFRONTALIERE")

                    ' QUADROG, QUADROH and QUADROL are stored per recipient as they are. The
                    ' header counts NG, NH and NL come from labels, and nothing in this method
                    ' checks them against these per-row values or against the G, H and L rows
                    ' written later.
                    rs.Fields("QUADROG").Value = RowD.Item("QUADROG")
                    rs.Fields("QUADROH").Value = RowD.Item("QUADROH")
                    rs.Fields("QUADROL").Value = RowD.Item("QUADROL")

                    rs.Fields("DatoAnomalo").Value = RowD.Item("DatoAnomalo")

                    ' ORDINEINTERNO and FLAGCONFERMA keep whatever the DataRow holds. CHEK, set
                    ' further down, is the only recipient flag this method always resets.
                    rs.Fields("ORDINEINTERNO").Value = RowD.Item("ORDINEINTERNO")
                    rs.Fields("FLAGCONFERMA").Value = RowD.Item("FLAGCONFERMA")

                    ' NMODULIG, NMODULIH and NMODULIL are copied as they are. This method does not
                    ' count the G, H or L rows to derive them, so they may differ from the number
                    ' of module rows actually saved.
                    rs.Fields("NMODULIG").Value = RowD.Item("NMODULIG")
                    rs.Fields("NMODULIH").Value = RowD.Item("NMODULIH")
                    rs.Fields("NMODULIL").Value = RowD.Item("NMODULIL")


                    ' These three values are filled in on the DataRow itself before copying, so
                    ' the in-memory row changes as well, and an Unchanged row becomes Modified.
                    ' Recipients get "0", "" and "" here. The header instead always gets
                    ' TipoModello, "0" and "000000".
                    If IsDBNull(RowD.Item("TIPOINVIO")) Then

                        ' Example: a row loaded with TIPOINVIO Null is saved with "0", and the row
                        ' in memory keeps "0" afterwards. The next save finds it not Null and
                        ' copies "0" again, so the fill takes effect only once per row.
                        RowD.Item("TIPOINVIO") = "0"

                    End If

                    If IsDBNull(RowD.Item("PROTOCOLLO_SOST_ANN")) Then

                        RowD.Item("PROTOCOLLO_SOST_ANN") = ""

                    End If

                    If IsDBNull(RowD.Item("PROTOCOLLO")) Then

                        RowD.Item("PROTOCOLLO") = ""

                    End If

                    ' These three reads come after the fills above, so they never pass Null to the
                    ' recordset. A value that was already present, for example one set elsewhere
                    ' in the form, is copied unchanged.
                    rs.Fields("TIPOINVIO").Value = RowD.Item("TIPOINVIO")
                    rs.Fields("PROTOCOLLO_SOST_ANN").Value = RowD.Item("PROTOCOLLO_SOST_ANN")
                    rs.Fields("PROTOCOLLO").Value = RowD.Item("PROTOCOLLO")


                    ' CHEK is cleared on every save, for every recipient row.
                    rs.Fields("CHEK").Value = False

                    ' Update sends this recipient row before the loop moves on. Rows reach the
                    ' table one at a time, and all of them stay inside the transaction until
                    ' CommitTrans.
                    rs.Update()

                End If

            Next

            ' This Close sits inside the Count test, so it runs only when the D recordset was
            ' actually opened. Moving it outside the If would call Close on a recordset that is
            ' already closed whenever D has no rows, and that raises an error.
            rs.Close()

        End If


        '-----------------------------------------------------------------------------------------------
        'G1
        '-----------------------------------------------------------------------------------------------
        If lblID.Text <> "0" Then


            ' The same rule as for D applies here: a column missing from the list below loses its
            ' stored value on the next save, because the old row is deleted first.
            Base.Execute(strDELETE("SQL") & "G1 WHERE ID=" & lblID.Text & "")

        End If

        ' The table is opened only to append rows; rows for this ID were deleted just above, and
        ' none of the existing rows are read.
        Call rs.Open("SELECT * FROM G1", Base, ADODB.CursorTypeEnum.adOpenDynamic, ADODB.LockTypeEnum.adLockOptimistic)

        ' The loop runs from 0 to Count minus 1. With an empty G1 table that is 0 To -1, so the
        ' body never runs, and the table is opened and closed without any change.
        For I = 0 To dsG1.Tables("G1").Rows.Count - 1

            ' CF and MODULO are copied per row, and nothing here checks that a pair of them is
            ' unique within G1. Two grid rows with the same CF and MODULO are both inserted.
            Dim RowG1 As DataRow = dsG1.Tables("G1").Rows.Item(I)

            If RowG1.RowState = DataRowState.Deleted = False Then

                rs.AddNew()

                ' ID comes from lblID, as in every child section, and any ID column the DataRow
                ' carries is not read. Every G1 row is therefore stored under the current header,
                ' whatever ID it had when it was loaded.
                rs.Fields("ID").Value = CLng(lblID.Text)
                rs.Fields("CodiceAZ").Value = CodAnaAzienda

                ' PROGRESSIVO is copied without being checked against the D rows saved above. A G1
                ' row whose PROGRESSIVO matches no recipient is still inserted.
                rs.Fields("PROGRESSIVO").Value = RowG1.Item("PROGRESSIVO")

                rs.Fields("CF").Value = RowG1.Item("CF")
                rs.Fields("MODULO").Value = RowG1.Item("MODULO")


                ' The DB001 numbers in this section have gaps, for example from 013 straight to
                ' 021 and from 036 to 051. A number that falls inside a range is saved only if its
                ' own line is present, so check the list before assuming a column is written.
                rs.Fields("DB001001").Value = RowG1.Item("DB001001")
                rs.Fields("DB001002").Value = RowG1.Item("DB001002")
                rs.Fields("DB001003").Value = RowG1.Item("DB001003")
                rs.Fields("DB001004").Value = RowG1.Item("DB001004")
                rs.Fields("DB001005").Value = RowG1.Item("DB001005")
                rs.Fields("DB001006").Value = RowG1.Item("DB001006")
                rs.Fields("DB001007").Value = RowG1.Item("DB001007")
                rs.Fields("DB001008").Value = RowG1.Item("DB001008")
                rs.Fields("DB001009").Value = RowG1.Item("DB001009")
                rs.Fields("DB001010").Value = RowG1.Item("DB001010")
                rs.Fields("DB001011").Value = RowG1.Item("DB001011")
                rs.Fields("DB001012").Value = RowG1.Item("DB001012")
                rs.Fields("DB001013").Value = RowG1.Item("DB001013")

                rs.Fields("DB001021").Value = RowG1.Item("DB001021")
                rs.Fields("DB001022").Value = RowG1.Item("DB001022")
                rs.Fields("DB001023").Value = RowG1.Item("DB001023")
                rs.Fields("DB001024").Value = RowG1.Item("DB001024")
                rs.Fields("DB001025").Value = RowG1.Item("DB001025")

                rs.Fields("DB001026").Value = RowG1.Item("DB001026")
                rs.Fields("DB001027").Value = RowG1.Item("DB001027")
                rs.Fields("DB001028").Value = RowG1.Item("DB001028")
                rs.Fields("DB001029").Value = RowG1.Item("DB001029")
                rs.Fields("DB001030").Value = RowG1.Item("DB001030")
                rs.Fields("DB001031").Value = RowG1.Item("DB001031")
                rs.Fields("DB001032").Value = RowG1.Item("DB001032")
                rs.Fields("DB001033").Value = RowG1.Item("DB001033")
                rs.Fields("DB001034").Value = RowG1.Item("DB001034")
                rs.Fields("DB001035").Value = RowG1.Item("DB001035")
                rs.Fields("DB001036").Value = RowG1.Item("DB001036")

                ' DB001053 is not written here: the block goes 051, 052 and then 054, 055.
                rs.Fields("DB001051").Value = RowG1.Item("DB001051")
                rs.Fields("DB001052").Value = RowG1.Item("DB001052")

                rs.Fields("DB001054").Value = RowG1.Item("DB001054")
                rs.Fields("DB001055").Value = RowG1.Item("DB001055")

                rs.Fields("DB001061").Value = RowG1.Item("DB001061")
                rs.Fields("DB001062").Value = RowG1.Item("DB001062")
                rs.Fields("DB001063").Value = RowG1.Item("DB001063")
                rs.Fields("DB001064").Value = RowG1.Item("DB001064")

                rs.Fields("DB001071").Value = RowG1.Item("DB001071")
                rs.Fields("DB001072").Value = RowG1.Item("DB001072")
                rs.Fields("DB001073").Value = RowG1.Item("DB001073")
                rs.Fields("DB001074").Value = RowG1.Item("DB001074")
                rs.Fields("DB001075").Value = RowG1.Item("DB001075")

                rs.Fields("DB001081").Value = RowG1.Item("DB001081")
                rs.Fields("DB001082").Value = RowG1.Item("DB001082")
                rs.Fields("DB001083").Value = RowG1.Item("DB001083")
                rs.Fields("DB001084").Value = RowG1.Item("DB001084")
                rs.Fields("DB001085").Value = RowG1.Item("DB001085")

                rs.Fields("DB001091").Value = RowG1.Item("DB001091")
                rs.Fields("DB001092").Value = RowG1.Item("DB001092")
                rs.Fields("DB001093").Value = RowG1.Item("DB001093")
                rs.Fields("DB001094").Value = RowG1.Item("DB001094")


                rs.Fields("DB001101").Value = RowG1.Item("DB001101")
                rs.Fields("DB001102").Value = RowG1.Item("DB001102")

                rs.Fields("DB001111").Value = RowG1.Item("DB001111")
                rs.Fields("DB001112").Value = RowG1.Item("DB001112")

                rs.Fields("DB001121").Value = RowG1.Item("DB001121")
                rs.Fields("DB001122").Value = RowG1.Item("DB001122")
                rs.Fields("DB001123").Value = RowG1.Item("DB001123")
                rs.Fields("DB001124").Value = RowG1.Item("DB001124")
                rs.Fields("DB001125").Value = RowG1.Item("DB001125")
                rs.Fields("DB001126").Value = RowG1.Item("DB001126")
                rs.Fields("DB001127").Value = RowG1.Item("DB001127")
                rs.Fields("DB001128").Value = RowG1.Item("DB001128")

                rs.Fields("DB001131").Value = RowG1.Item("DB001131")
                rs.Fields("DB001132").Value = RowG1.Item("DB001132")
                rs.Fields("DB001133").Value = RowG1.Item("DB001133")

                rs.Fields("DB001141").Value = RowG1.Item("DB001141")
                rs.Fields("DB001142").Value = RowG1.Item("DB001142")
                rs.Fields("DB001143").Value = RowG1.Item("DB001143")

                rs.Fields("DB001151").Value = RowG1.Item("DB001151")
                rs.Fields("DB001152").Value = RowG1.Item("DB001152")
                rs.Fields("DB001153").Value = RowG1.Item("DB001153")

                rs.Fields("DB001161").Value = RowG1.Item("DB001161")
                rs.Fields("DB001162").Value = RowG1.Item("DB001162")
                rs.Fields("DB001163").Value = RowG1.Item("DB001163")
                rs.Fields("DB001164").Value = RowG1.Item("DB001164")
                rs.Fields("DB001165").Value = RowG1.Item("DB001165")
                rs.Fields("DB001166").Value = RowG1.Item("DB001166")


                ' The numbering jumps from 166 to 261 at this point. DB001167 to DB001260 are not
                ' written by this section.
                rs.Fields("DB001261").Value = RowG1.Item("DB001261")
                rs.Fields("DB001262").Value = RowG1.Item("DB001262")
                rs.Fields("DB001263").Value = RowG1.Item("DB001263")
                rs.Fields("DB001264").Value = RowG1.Item("DB001264")

                rs.Fields("DB001271").Value = RowG1.Item("DB001271")
                rs.Fields("DB001272").Value = RowG1.Item("DB001272")
                rs.Fields("DB001273").Value = RowG1.Item("DB001273")
                rs.Fields("DB001274").Value = RowG1.Item("DB001274")
                rs.Fields("DB001275").Value = RowG1.Item("DB001275")

                rs.Fields("DB001281").Value = RowG1.Item("DB001281")
                rs.Fields("DB001282").Value = RowG1.Item("DB001282")
                rs.Fields("DB001283").Value = RowG1.Item("DB001283")
                rs.Fields("DB001284").Value = RowG1.Item("DB001284")
                rs.Fields("DB001285").Value = RowG1.Item("DB001285")

                rs.Fields("DB001291").Value = RowG1.Item("DB001291")
                rs.Fields("DB001292").Value = RowG1.Item("DB001292")
                rs.Fields("DB001293").Value = RowG1.Item("DB001293")
                rs.Fields("DB001294").Value = RowG1.Item("DB001294")

                rs.Fields("DB001301").Value = RowG1.Item("DB001301")
                rs.Fields("DB001302").Value = RowG1.Item("DB001302")

                rs.Fields("DB001311").Value = RowG1.Item("DB001311")
                rs.Fields("DB001312").Value = RowG1.Item("DB001312")

                rs.Fields("DB001321").Value = RowG1.Item("DB001321")
                rs.Fields("DB001322").Value = RowG1.Item("DB001322")
                rs.Fields("DB001323").Value = RowG1.Item("DB001323")
                rs.Fields("DB001324").Value = RowG1.Item("DB001324")
                rs.Fields("DB001325").Value = RowG1.Item("DB001325")
                rs.Fields("DB001326").Value = RowG1.Item("DB001326")
                rs.Fields("DB001327").Value = RowG1.Item("DB001327")
                rs.Fields("DB001328").Value = RowG1.Item("DB001328")

                rs.Fields("DB001331").Value = RowG1.Item("DB001331")
                rs.Fields("DB001332").Value = RowG1.Item("DB001332")
                rs.Fields("DB001333").Value = RowG1.Item("DB001333")

                rs.Fields("DB001341").Value = RowG1.Item("DB001341")
                rs.Fields("DB001342").Value = RowG1.Item("DB001342")
                rs.Fields("DB001343").Value = RowG1.Item("DB001343")
                rs.Fields("DB001344").Value = RowG1.Item("DB001344")
                rs.Fields("DB001345").Value = RowG1.Item("DB001345")
                rs.Fields("DB001346").Value = RowG1.Item("DB001346")
                rs.Fields("DB001347").Value = RowG1.Item("DB001347")
                rs.Fields("DB001348").Value = RowG1.Item("DB001348")
                rs.Fields("DB001349").Value = RowG1.Item("DB001349")
                rs.Fields("DB001350").Value = RowG1.Item("DB001350")
                rs.Fields("DB001351").Value = RowG1.Item("DB001351")
                rs.Fields("DB001352").Value = RowG1.Item("DB001352")

                rs.Fields("DB001361").Value = RowG1.Item("DB001361")
                rs.Fields("DB001362").Value = RowG1.Item("DB001362")

                ' 367 to 370 follow 362 directly, so 363 to 366 are not written.
                rs.Fields("DB001367").Value = RowG1.Item("DB001367")
                rs.Fields("DB001368").Value = RowG1.Item("DB001368")
                rs.Fields("DB001369").Value = RowG1.Item("DB001369")
                rs.Fields("DB001370").Value = RowG1.Item("DB001370")

                rs.Fields("DB001371").Value = RowG1.Item("DB001371")
                rs.Fields("DB001372").Value = RowG1.Item("DB001372")
                rs.Fields("DB001373").Value = RowG1.Item("DB001373")
                rs.Fields("DB001374").Value = RowG1.Item("DB001374")
                rs.Fields("DB001375").Value = RowG1.Item("DB001375")
                rs.Fields("DB001376").Value = RowG1.Item("DB001376")
                rs.Fields("DB001377").Value = RowG1.Item("DB001377")
                rs.Fields("DB001378").Value = RowG1.Item("DB001378")
                rs.Fields("DB001379").Value = RowG1.Item("DB001379")
                rs.Fields("DB001380").Value = RowG1.Item("DB001380")
                rs.Fields("DB001381").Value = RowG1.Item("DB001381")
                rs.Fields("DB001382").Value = RowG1.Item("DB001382")
                rs.Fields("DB001383").Value = RowG1.Item("DB001383")
                rs.Fields("DB001384").Value = RowG1.Item("DB001384")
                rs.Fields("DB001385").Value = RowG1.Item("DB001385")


                ' This block covers 390 to 394 and then 397 to 400. 395 is assigned further down,
                ' and 396 is not written at all.
                rs.Fields("DB001390").Value = RowG1.Item("DB001390")
                rs.Fields("DB001391").Value = RowG1.Item("DB001391")
                rs.Fields("DB001392").Value = RowG1.Item("DB001392")
                rs.Fields("DB001393").Value = RowG1.Item("DB001393")
                rs.Fields("DB001394").Value = RowG1.Item("DB001394")

                rs.Fields("DB001397").Value = RowG1.Item("DB001397")
                rs.Fields("DB001398").Value = RowG1.Item("DB001398")
                rs.Fields("DB001399").Value = RowG1.Item("DB001399")
                rs.Fields("DB001400").Value = RowG1.Item("DB001400")

                ' DB001395 is assigned after 397 to 400. The order of assignments before Update
                ' has no effect; only which fields are set matters.
                rs.Fields("DB001395").Value = RowG1.Item("DB001395")


                ' 403 stands alone. 401, 402, 404 to 410 and 414 are not written, and the next
                ' runs are 411 to 413 and 415 to 427.
                rs.Fields("DB001403").Value = RowG1.Item("DB001403")

                rs.Fields("DB001411").Value = RowG1.Item("DB001411")
                rs.Fields("DB001412").Value = RowG1.Item("DB001412")
                rs.Fields("DB001413").Value = RowG1.Item("DB001413")

                rs.Fields("DB001415").Value = RowG1.Item("DB001415")
                rs.Fields("DB001416").Value = RowG1.Item("DB001416")
                rs.Fields("DB001417").Value = RowG1.Item("DB001417")
                rs.Fields("DB001418").Value = RowG1.Item("DB001418")
                rs.Fields("DB001419").Value = RowG1.Item("DB001419")
                rs.Fields("DB001420").Value = RowG1.Item("DB001420")
                rs.Fields("DB001421").Value = RowG1.Item("DB001421")
                rs.Fields("DB001422").Value = RowG1.Item("DB001422")
                rs.Fields("DB001423").Value = RowG1.Item("DB001423")
                rs.Fields("DB001424").Value = RowG1.Item("DB001424")
                rs.Fields("DB001425").Value = RowG1.Item("DB001425")
                rs.Fields("DB001426").Value = RowG1.Item("DB001426")
                rs.Fields("DB001427").Value = RowG1.Item("DB001427")

                rs.Fields("DB001431").Value = RowG1.Item("DB001431")
                rs.Fields("DB001432").Value = RowG1.Item("DB001432")
                rs.Fields("DB001433").Value = RowG1.Item("DB001433")
                rs.Fields("DB001434").Value = RowG1.Item("DB001434")
                rs.Fields("DB001435").Value = RowG1.Item("DB001435")
                rs.Fields("DB001436").Value = RowG1.Item("DB001436")
                rs.Fields("DB001437").Value = RowG1.Item("DB001437")
                rs.Fields("DB001438").Value = RowG1.Item("DB001438")
                rs.Fields("DB001439").Value = RowG1.Item("DB001439")
                rs.Fields("DB001440").Value = RowG1.Item("DB001440")
                rs.Fields("DB001441").Value = RowG1.Item("DB001441")
                rs.Fields("DB001442").Value = RowG1.Item("DB001442")
                rs.Fields("DB001443").Value = RowG1.Item("DB001443")
                rs.Fields("DB001444").Value = RowG1.Item("DB001444")

                ' 449 stands alone between 444 and 451, so 445 to 448 and 450 are not written.
                rs.Fields("DB001449").Value = RowG1.Item("DB001449")

                rs.Fields("DB001451").Value = RowG1.Item("DB001451")
                rs.Fields("DB001452").Value = RowG1.Item("DB001452")
                rs.Fields("DB001453").Value = RowG1.Item("DB001453")
                rs.Fields("DB001454").Value = RowG1.Item("DB001454")
                rs.Fields("DB001455").Value = RowG1.Item("DB001455")
                rs.Fields("DB001456").Value = RowG1.Item("DB001456")
                rs.Fields("DB001457").Value = RowG1.Item("DB001457")
                rs.Fields("DB001458").Value = RowG1.Item("DB001458")
                rs.Fields("DB001459").Value = RowG1.Item("DB001459")

                rs.Fields("DB001461").Value = RowG1.Item("DB001461")
                rs.Fields("DB001462").Value = RowG1.Item("DB001462")
                rs.Fields("DB001463").Value = RowG1.Item("DB001463")
                rs.Fields("DB001464").Value = RowG1.Item("DB001464")
                rs.Fields("DB001465").Value = RowG1.Item("DB001465")
                rs.Fields("DB001466").Value = RowG1.Item("DB001466")
                rs.Fields("DB001467").Value = RowG1.Item("DB001467")
                rs.Fields("DB001468").Value = RowG1.Item("DB001468")
                rs.Fields("DB001469").Value = RowG1.Item("DB001469")

                ' By this point every assignment above has either succeeded or been skipped
                ' through Resume Next. Update then sends whichever fields were set, and a failure
                ' here goes to Errore like any other statement.
                rs.Update()

            End If

        Next

        ' This Close runs every time, because G1 opens its recordset whether or not there are
        ' rows. In the D section, by contrast, the Open and the Close both sit inside the Count
        ' test.
        rs.Close()

        '-----------------------------------------------------------------------------------------------
        'G2
        '-----------------------------------------------------------------------------------------------
        If lblID.Text <> "0" Then


            ' All G2 rows for this ID are deleted and then rewritten from dsG2, so the list below
            ' must name every column to keep.
            Base.Execute(strDELETE("SQL") & "G2 WHERE ID=" & lblID.Text & "")

        End If

        ' G2 is opened the same way as G1. Its rows come from dsG2 and are written in a separate
        ' pass, with no link in this method to the G1 row that has the same PROGRESSIVO or MODULO.
        Call rs.Open("SELECT * FROM G2", Base, ADODB.CursorTypeEnum.adOpenDynamic, ADODB.LockTypeEnum.adLockOptimistic)

        For I = 0 To dsG2.Tables("G2").Rows.Count - 1

            Dim RowG2 As DataRow = dsG2.Tables("G2").Rows.Item(I)

            If RowG2.RowState = DataRowState.Deleted = False Then

                rs.AddNew()

                rs.Fields("ID").Value = CLng(lblID.Text)
                rs.Fields("CodiceAZ").Value = CodAnaAzienda

                rs.Fields("PROGRESSIVO").Value = RowG2.Item("PROGRESSIVO")

                rs.Fields("CF").Value = RowG2.Item("CF")
                ' MODULO is copied per row here and again in G3 and G4. Nothing in this method
                ' lines up those values across the three tables.
                rs.Fields("MODULO").Value = RowG2.Item("MODULO")


                ' DB001470 follows directly from 469, the last column written in G1, so the DB001
                ' numbering carries on across the two tables.
                rs.Fields("DB001470").Value = RowG2.Item("DB001470")
                rs.Fields("DB001471").Value = RowG2.Item("DB001471")
                rs.Fields("DB001472").Value = RowG2.Item("DB001472")
                rs.Fields("DB001473").Value = RowG2.Item("DB001473")
                rs.Fields("DB001474").Value = RowG2.Item("DB001474")
                rs.Fields("DB001475").Value = RowG2.Item("DB001475")
                rs.Fields("DB001476").Value = RowG2.Item("DB001476")
                rs.Fields("DB001477").Value = RowG2.Item("DB001477")
                rs.Fields("DB001478").Value = RowG2.Item("DB001478")
                rs.Fields("DB001479").Value = RowG2.Item("DB001479")

                rs.Fields("DB001480").Value = RowG2.Item("DB001480")
                rs.Fields("DB001481").Value = RowG2.Item("DB001481")
                rs.Fields("DB001482").Value = RowG2.Item("DB001482")
                rs.Fields("DB001483").Value = RowG2.Item("DB001483")
                rs.Fields("DB001484").Value = RowG2.Item("DB001484")
                rs.Fields("DB001485").Value = RowG2.Item("DB001485")
                rs.Fields("DB001486").Value = RowG2.Item("DB001486")
                rs.Fields("DB001487").Value = RowG2.Item("DB001487")
                rs.Fields("DB001488").Value = RowG2.Item("DB001488")

                ' A89 and B89 are two separate columns. Nothing named DB001489 is written between
                ' 488 and 490.
                rs.Fields("DB001A89").Value = RowG2.Item("DB001A89")
                rs.Fields("DB001B89").Value = RowG2.Item("DB001B89")

                rs.Fields("DB001490").Value = RowG2.Item("DB001490")
                rs.Fields("DB001491").Value = RowG2.Item("DB001491")
                rs.Fields("DB001492").Value = RowG2.Item("DB001492")
                rs.Fields("DB001493").Value = RowG2.Item("DB001493")
                rs.Fields("DB001494").Value = RowG2.Item("DB001494")
                rs.Fields("DB001495").Value = RowG2.Item("DB001495")
                rs.Fields("DB001496").Value = RowG2.Item("DB001496")
                rs.Fields("DB001497").Value = RowG2.Item("DB001497")
                rs.Fields("DB001498").Value = RowG2.Item("DB001498")
                rs.Fields("DB001499").Value = RowG2.Item("DB001499")
                rs.Fields("DB001500").Value = RowG2.Item("DB001500")
                rs.Fields("DB001501").Value = RowG2.Item("DB001501")

                ' After 501 the numbering jumps to 511, so 502 to 510 are not written. Further
                ' gaps follow at 517 and 518, and at 527 to 530.
                rs.Fields("DB001511").Value = RowG2.Item("DB001511")
                rs.Fields("DB001512").Value = RowG2.Item("DB001512")
                rs.Fields("DB001513").Value = RowG2.Item("DB001513")
                rs.Fields("DB001514").Value = RowG2.Item("DB001514")
                rs.Fields("DB001515").Value = RowG2.Item("DB001515")
                rs.Fields("DB001516").Value = RowG2.Item("DB001516")

                rs.Fields("DB001519").Value = RowG2.Item("DB001519")
                rs.Fields("DB001520").Value = RowG2.Item("DB001520")
                rs.Fields("DB001521").Value = RowG2.Item("DB001521")
                rs.Fields("DB001522").Value = RowG2.Item("DB001522")
                rs.Fields("DB001523").Value = RowG2.Item("DB001523")
                rs.Fields("DB001524").Value = RowG2.Item("DB001524")
                rs.Fields("DB001525").Value = RowG2.Item("DB001525")
                rs.Fields("DB001526").Value = RowG2.Item("DB001526")

                rs.Fields("DB001531").Value = RowG2.Item("DB001531")
                rs.Fields("DB001532").Value = RowG2.Item("DB001532")
                rs.Fields("DB001533").Value = RowG2.Item("DB001533")
                rs.Fields("DB001534").Value = RowG2.Item("DB001534")
                rs.Fields("DB001535").Value = RowG2.Item("DB001535")
                rs.Fields("DB001536").Value = RowG2.Item("DB001536")
                rs.Fields("DB001537").Value = RowG2.Item("DB001537")
                rs.Fields("DB001538").Value = RowG2.Item("DB001538")
                rs.Fields("DB001539").Value = RowG2.Item("DB001539")
                rs.Fields("DB001540").Value = RowG2.Item("DB001540")
                rs.Fields("DB001541").Value = RowG2.Item("DB001541")
                rs.Fields("DB001542").Value = RowG2.Item("DB001542")
                rs.Fields("DB001543").Value = RowG2.Item("DB001543")
                rs.Fields("DB001544").Value = RowG2.Item("DB001544")
                rs.Fields("DB001545").Value = RowG2.Item("DB001545")
                rs.Fields("DB001546").Value = RowG2.Item("DB001546")
                rs.Fields("DB001547").Value = RowG2.Item("DB001547")
                rs.Fields("DB001548").Value = RowG2.Item("DB001548")
                rs.Fields("DB001549").Value = RowG2.Item("DB001549")
                rs.Fields("DB001550").Value = RowG2.Item("DB001550")
                rs.Fields("DB001551").Value = RowG2.Item("DB001551")
                rs.Fields("DB001552").Value = RowG2.Item("DB001552")
                rs.Fields("DB001553").Value = RowG2.Item("DB001553")
                rs.Fields("DB001554").Value = RowG2.Item("DB001554")
                rs.Fields("DB001555").Value = RowG2.Item("DB001555")
                rs.Fields("DB001556").Value = RowG2.Item("DB001556")
                rs.Fields("DB001557").Value = RowG2.Item("DB001557")
                rs.Fields("DB001558").Value = RowG2.Item("DB001558")
                rs.Fields("DB001559").Value = RowG2.Item("DB001559")
                rs.Fields("DB001560").Value = RowG2.Item("DB001560")
                rs.Fields("DB001561").Value = RowG2.Item("DB001561")
                rs.Fields("DB001562").Value = RowG2.Item("DB001562")
                rs.Fields("DB001563").Value = RowG2.Item("DB001563")
                rs.Fields("DB001564").Value = RowG2.Item("DB001564")
                rs.Fields("DB001565").Value = RowG2.Item("DB001565")
                rs.Fields("DB001566").Value = RowG2.Item("DB001566")
                rs.Fields("DB001567").Value = RowG2.Item("DB001567")
                rs.Fields("DB001568").Value = RowG2.Item("DB001568")
                rs.Fields("DB001569").Value = RowG2.Item("DB001569")
                rs.Fields("DB001570").Value = RowG2.Item("DB001570")
                rs.Fields("DB001571").Value = RowG2.Item("DB001571")
                rs.Fields("DB001572").Value = RowG2.Item("DB001572")
                rs.Fields("DB001573").Value = RowG2.Item("DB001573")
                rs.Fields("DB001574").Value = RowG2.Item("DB001574")
                rs.Fields("DB001575").Value = RowG2.Item("DB001575")
                rs.Fields("DB001576").Value = RowG2.Item("DB001576")
                rs.Fields("DB001577").Value = RowG2.Item("DB001577")
                rs.Fields("DB001578").Value = RowG2.Item("DB001578")
                rs.Fields("DB001579").Value = RowG2.Item("DB001579")
                rs.Fields("DB001580").Value = RowG2.Item("DB001580")
                rs.Fields("DB001581").Value = RowG2.Item("DB001581")
                rs.Fields("DB001582").Value = RowG2.Item("DB001582")

                ' 583 to 590 are not written. This block runs 591 to 602, and after another gap
                ' the next one is 611 to 620.
                rs.Fields("DB001591").Value = RowG2.Item("DB001591")
                rs.Fields("DB001592").Value = RowG2.Item("DB001592")
                rs.Fields("DB001593").Value = RowG2.Item("DB001593")
                rs.Fields("DB001594").Value = RowG2.Item("DB001594")
                rs.Fields("DB001595").Value = RowG2.Item("DB001595")
                rs.Fields("DB001596").Value = RowG2.Item("DB001596")
                rs.Fields("DB001597").Value = RowG2.Item("DB001597")
                rs.Fields("DB001598").Value = RowG2.Item("DB001598")
                rs.Fields("DB001599").Value = RowG2.Item("DB001599")
                rs.Fields("DB001600").Value = RowG2.Item("DB001600")
                rs.Fields("DB001601").Value = RowG2.Item("DB001601")
                rs.Fields("DB001602").Value = RowG2.Item("DB001602")


                rs.Fields("DB001611").Value = RowG2.Item("DB001611")
                rs.Fields("DB001612").Value = RowG2.Item("DB001612")
                rs.Fields("DB001613").Value = RowG2.Item("DB001613")
                rs.Fields("DB001614").Value = RowG2.Item("DB001614")
                rs.Fields("DB001615").Value = RowG2.Item("DB001615")
                rs.Fields("DB001616").Value = RowG2.Item("DB001616")
                rs.Fields("DB001617").Value = RowG2.Item("DB001617")
                rs.Fields("DB001618").Value = RowG2.Item("DB001618")
                rs.Fields("DB001619").Value = RowG2.Item("DB001619")
                rs.Fields("DB001620").Value = RowG2.Item("DB001620")

                ' After 620 come 631 and 632, then 651 to 663 and 671 to 676. 621 to 630, 633 to
                ' 650, 664 to 670 and 677 to 680 are not written.
                rs.Fields("DB001631").Value = RowG2.Item("DB001631")
                rs.Fields("DB001632").Value = RowG2.Item("DB001632")

                rs.Fields("DB001651").Value = RowG2.Item("DB001651")
                rs.Fields("DB001652").Value = RowG2.Item("DB001652")
                rs.Fields("DB001653").Value = RowG2.Item("DB001653")
                rs.Fields("DB001654").Value = RowG2.Item("DB001654")
                rs.Fields("DB001655").Value = RowG2.Item("DB001655")
                rs.Fields("DB001656").Value = RowG2.Item("DB001656")
                rs.Fields("DB001657").Value = RowG2.Item("DB001657")
                rs.Fields("DB001658").Value = RowG2.Item("DB001658")
                rs.Fields("DB001659").Value = RowG2.Item("DB001659")
                rs.Fields("DB001660").Value = RowG2.Item("DB001660")
                rs.Fields("DB001661").Value = RowG2.Item("DB001661")
                rs.Fields("DB001662").Value = RowG2.Item("DB001662")
                rs.Fields("DB001663").Value = RowG2.Item("DB001663")

                rs.Fields("DB001671").Value = RowG2.Item("DB001671")
                rs.Fields("DB001672").Value = RowG2.Item("DB001672")
                rs.Fields("DB001673").Value = RowG2.Item("DB001673")
                rs.Fields("DB001674").Value = RowG2.Item("DB001674")
                rs.Fields("DB001675").Value = RowG2.Item("DB001675")
                rs.Fields("DB001676").Value = RowG2.Item("DB001676")

                rs.Fields("DB001681").Value = RowG2.Item("DB001681")
                rs.Fields("DB001682").Value = RowG2.Item("DB001682")
                rs.Fields("DB001683").Value = RowG2.Item("DB001683")

                ' The DB601 group carries only 001, 005 and 006. DB602 to DB609 also carry A07,
                ' B07 and 008. The 010 column of DB602 to DB609 is saved with G4, and no DB601010
                ' is written anywhere.
                rs.Fields("DB601001").Value = RowG2.Item("DB601001")
                rs.Fields("DB601005").Value = RowG2.Item("DB601005")
                rs.Fields("DB601006").Value = RowG2.Item("DB601006")

                ' Each of the eight blocks from DB602 to DB609 repeats the same six suffixes: 001,
                ' 005, 006, A07, B07 and 008. A new suffix has to be added to all eight blocks by
                ' hand, because each line stands on its own.
                rs.Fields("DB602001").Value = RowG2.Item("DB602001")
                rs.Fields("DB602005").Value = RowG2.Item("DB602005")
                rs.Fields("DB602006").Value = RowG2.Item("DB602006")
                rs.Fields("DB602A07").Value = RowG2.Item("DB602A07")
                rs.Fields("DB602B07").Value = RowG2.Item("DB602B07")
                rs.Fields("DB602008").Value = RowG2.Item("DB602008")

                rs.Fields("DB603001").Value = RowG2.Item("DB603001")
                rs.Fields("DB603005").Value = RowG2.Item("DB603005")
                rs.Fields("DB603006").Value = RowG2.Item("DB603006")
                rs.Fields("DB603A07").Value = RowG2.Item("DB603A07")
                rs.Fields("DB603B07").Value = RowG2.Item("DB603B07")
                rs.Fields("DB603008").Value = RowG2.Item("DB603008")


                rs.Fields("DB604001").Value = RowG2.Item("DB604001")
                rs.Fields("DB604005").Value = RowG2.Item("DB604005")
                rs.Fields("DB604006").Value = RowG2.Item("DB604006")
                rs.Fields("DB604A07").Value = RowG2.Item("DB604A07")
                rs.Fields("DB604B07").Value = RowG2.Item("DB604B07")
                rs.Fields("DB604008").Value = RowG2.Item("DB604008")

                rs.Fields("DB605001").Value = RowG2.Item("DB605001")
                rs.Fields("DB605005").Value = RowG2.Item("DB605005")
                rs.Fields("DB605006").Value = RowG2.Item("DB605006")
                rs.Fields("DB605A07").Value = RowG2.Item("DB605A07")
                rs.Fields("DB605B07").Value = RowG2.Item("DB605B07")
                rs.Fields("DB605008").Value = RowG2.Item("DB605008")


                rs.Fields("DB606001").Value = RowG2.Item("DB606001")
                rs.Fields("DB606005").Value = RowG2.Item("DB606005")
                rs.Fields("DB606006").Value = RowG2.Item("DB606006")
                rs.Fields("DB606A07").Value = RowG2.Item("DB606A07")
                rs.Fields("DB606B07").Value = RowG2.Item("DB606B07")
                rs.Fields("DB606008").Value = RowG2.Item("DB606008")

                rs.Fields("DB607001").Value = RowG2.Item("DB607001")
                rs.Fields("DB607005").Value = RowG2.Item("DB607005")
                rs.Fields("DB607006").Value = RowG2.Item("DB607006")
                rs.Fields("DB607A07").Value = RowG2.Item("DB607A07")
                rs.Fields("DB607B07").Value = RowG2.Item("DB607B07")
                rs.Fields("DB607008").Value = RowG2.Item("DB607008")

                rs.Fields("DB608001").Value = RowG2.Item("DB608001")
                rs.Fields("DB608005").Value = RowG2.Item("DB608005")
                rs.Fields("DB608006").Value = RowG2.Item("DB608006")
                rs.Fields("DB608A07").Value = RowG2.Item("DB608A07")
                rs.Fields("DB608B07").Value = RowG2.Item("DB608B07")
                rs.Fields("DB608008").Value = RowG2.Item("DB608008")

                rs.Fields("DB609001").Value = RowG2.Item("DB609001")
                rs.Fields("DB609005").Value = RowG2.Item("DB609005")
                rs.Fields("DB609006").Value = RowG2.Item("DB609006")
                rs.Fields("DB609A07").Value = RowG2.Item("DB609A07")
                rs.Fields("DB609B07").Value = RowG2.Item("DB609B07")
                rs.Fields("DB609008").Value = RowG2.Item("DB609008")

                ' DB001701 to 713 are written here, and 714 to 717 are not written in any section.
                ' 718 to 741 and 791 to 805 belong to the G4 section.
                rs.Fields("DB001701").Value = RowG2.Item("DB001701")
                rs.Fields("DB001702").Value = RowG2.Item("DB001702")
                rs.Fields("DB001703").Value = RowG2.Item("DB001703")
                rs.Fields("DB001704").Value = RowG2.Item("DB001704")
                rs.Fields("DB001705").Value = RowG2.Item("DB001705")
                rs.Fields("DB001706").Value = RowG2.Item("DB001706")
                rs.Fields("DB001707").Value = RowG2.Item("DB001707")
                rs.Fields("DB001708").Value = RowG2.Item("DB001708")
                rs.Fields("DB001709").Value = RowG2.Item("DB001709")
                rs.Fields("DB001710").Value = RowG2.Item("DB001710")
                rs.Fields("DB001711").Value = RowG2.Item("DB001711")
                rs.Fields("DB001712").Value = RowG2.Item("DB001712")
                rs.Fields("DB001713").Value = RowG2.Item("DB001713")

                ' 751 to 790 stay in G2 and 791 to 805 carry on in G4, so the split between the
                ' two tables falls between 790 and 791.
                rs.Fields("DB001751").Value = RowG2.Item("DB001751")
                rs.Fields("DB001752").Value = RowG2.Item("DB001752")
                rs.Fields("DB001753").Value = RowG2.Item("DB001753")
                rs.Fields("DB001754").Value = RowG2.Item("DB001754")
                rs.Fields("DB001755").Value = RowG2.Item("DB001755")
                rs.Fields("DB001756").Value = RowG2.Item("DB001756")

                rs.Fields("DB001761").Value = RowG2.Item("DB001761")
                rs.Fields("DB001762").Value = RowG2.Item("DB001762")
                rs.Fields("DB001763").Value = RowG2.Item("DB001763")
                rs.Fields("DB001764").Value = RowG2.Item("DB001764")
                rs.Fields("DB001765").Value = RowG2.Item("DB001765")
                rs.Fields("DB001766").Value = RowG2.Item("DB001766")
                rs.Fields("DB001767").Value = RowG2.Item("DB001767")

                rs.Fields("DB001771").Value = RowG2.Item("DB001771")
                rs.Fields("DB001772").Value = RowG2.Item("DB001772")
                rs.Fields("DB001773").Value = RowG2.Item("DB001773")
                rs.Fields("DB001774").Value = RowG2.Item("DB001774")
                rs.Fields("DB001775").Value = RowG2.Item("DB001775")
                rs.Fields("DB001776").Value = RowG2.Item("DB001776")

                rs.Fields("DB001781").Value = RowG2.Item("DB001781")
                rs.Fields("DB001782").Value = RowG2.Item("DB001782")
                rs.Fields("DB001783").Value = RowG2.Item("DB001783")
                rs.Fields("DB001784").Value = RowG2.Item("DB001784")
                rs.Fields("DB001785").Value = RowG2.Item("DB001785")
                rs.Fields("DB001786").Value = RowG2.Item("DB001786")
                rs.Fields("DB001787").Value = RowG2.Item("DB001787")
                rs.Fields("DB001788").Value = RowG2.Item("DB001788")
                rs.Fields("DB001789").Value = RowG2.Item("DB001789")
                rs.Fields("DB001790").Value = RowG2.Item("DB001790")


                ' DC001 columns are spread over three tables: 001 to 011 here, 012 to 052 and 076
                ' to 096 in G3, and 053 to 075 in G4. A new DC001 field has to be added to the
                ' section for its own table.
                rs.Fields("DC001001").Value = RowG2.Item("DC001001")
                rs.Fields("DC001002").Value = RowG2.Item("DC001002")
                rs.Fields("DC001003").Value = RowG2.Item("DC001003")
                rs.Fields("DC001004").Value = RowG2.Item("DC001004")
                rs.Fields("DC001005").Value = RowG2.Item("DC001005")
                rs.Fields("DC001006").Value = RowG2.Item("DC001006")
                rs.Fields("DC001007").Value = RowG2.Item("DC001007")
                rs.Fields("DC001008").Value = RowG2.Item("DC001008")
                rs.Fields("DC001009").Value = RowG2.Item("DC001009")
                rs.Fields("DC001010").Value = RowG2.Item("DC001010")
                rs.Fields("DC001011").Value = RowG2.Item("DC001011")


                rs.Update()

            End If

        Next

        rs.Close()

        '-----------------------------------------------------------------------------------------------
        'G3
        '-----------------------------------------------------------------------------------------------
        If lblID.Text <> "0" Then


            ' All G3 rows for this ID are deleted and then rewritten from dsG3, annotations
            ' included.
            Base.Execute(strDELETE("SQL") & "G3 WHERE ID=" & lblID.Text & "")

        End If

        Call rs.Open("SELECT * FROM G3", Base, ADODB.CursorTypeEnum.adOpenDynamic, ADODB.LockTypeEnum.adLockOptimistic)

        ' dsG3 is a DataSet separate from dsG2. A G3 row exists only if one was added to dsG3, and
        ' this loop does not create G3 rows to match the G2 rows.
        For I = 0 To dsG3.Tables("G3").Rows.Count - 1

            Dim RowG3 As DataRow = dsG3.Tables("G3").Rows.Item(I)

            If RowG3.RowState = DataRowState.Deleted = False Then

                rs.AddNew()

                rs.Fields("ID").Value = CLng(lblID.Text)
                rs.Fields("CodiceAZ").Value = CodAnaAzienda

                rs.Fields("PROGRESSIVO").Value = RowG3.Item("PROGRESSIVO")

                rs.Fields("CF").Value = RowG3.Item("CF")
                rs.Fields("MODULO").Value = RowG3.Item("MODULO")


                ' DC001012 opens the G3 part of the DC001 series. 013 is stored as two columns,
                ' A13 and B13, and no DC001013 is written.
                rs.Fields("DC001012").Value = RowG3.Item("DC001012")
                rs.Fields("DC001A13").Value = RowG3.Item("DC001A13")
                ' The parentheses around the value change nothing, and it is copied like the
                ' others.
                rs.Fields("DC001B13").Value = (RowG3.Item("DC001B13"))
                rs.Fields("DC001014").Value = RowG3.Item("DC001014")
                rs.Fields("DC001015").Value = RowG3.Item("DC001015")
                rs.Fields("DC001016").Value = RowG3.Item("DC001016")
                rs.Fields("DC001017").Value = RowG3.Item("DC001017")
                rs.Fields("DC001018").Value = RowG3.Item("DC001018")
                rs.Fields("DC001019").Value = RowG3.Item("DC001019")
                rs.Fields("DC001020").Value = RowG3.Item("DC001020")
                rs.Fields("DC001021").Value = RowG3.Item("DC001021")
                rs.Fields("DC001022").Value = RowG3.Item("DC001022")
                rs.Fields("DC001023").Value = RowG3.Item("DC001023")
                rs.Fields("DC001024").Value = RowG3.Item("DC001024")
                rs.Fields("DC001025").Value = RowG3.Item("DC001025")
                rs.Fields("DC001026").Value = RowG3.Item("DC001026")
                rs.Fields("DC001027").Value = RowG3.Item("DC001027")
                rs.Fields("DC001028").Value = RowG3.Item("DC001028")
                rs.Fields("DC001029").Value = RowG3.Item("DC001029")
                rs.Fields("DC001030").Value = RowG3.Item("DC001030")
                rs.Fields("DC001031").Value = RowG3.Item("DC001031")
                rs.Fields("DC001032").Value = RowG3.Item("DC001032")
                rs.Fields("DC001033").Value = RowG3.Item("DC001033")
                rs.Fields("DC001034").Value = RowG3.Item("DC001034")
                rs.Fields("DC001035").Value = RowG3.Item("DC001035")
                rs.Fields("DC001036").Value = RowG3.Item("DC001036")
                rs.Fields("DC001037").Value = RowG3.Item("DC001037")
                rs.Fields("DC001038").Value = RowG3.Item("DC001038")
                rs.Fields("DC001039").Value = RowG3.Item("DC001039")
                rs.Fields("DC001040").Value = RowG3.Item("DC001040")
                rs.Fields("DC001041").Value = RowG3.Item("DC001041")
                rs.Fields("DC001042").Value = RowG3.Item("DC001042")
                rs.Fields("DC001043").Value = RowG3.Item("DC001043")
                rs.Fields("DC001044").Value = RowG3.Item("DC001044")
                rs.Fields("DC001045").Value = RowG3.Item("DC001045")
                rs.Fields("DC001046").Value = RowG3.Item("DC001046")
                rs.Fields("DC001047").Value = RowG3.Item("DC001047")
                rs.Fields("DC001048").Value = RowG3.Item("DC001048")
                rs.Fields("DC001049").Value = RowG3.Item("DC001049")
                rs.Fields("DC001050").Value = RowG3.Item("DC001050")

                rs.Fields("DC001051").Value = RowG3.Item("DC001051")
                rs.Fields("DC001052").Value = RowG3.Item("DC001052")

                ' 076 to 088 and then 091 to 096 are written, so 089 and 090 are not written.
                rs.Fields("DC001076").Value = RowG3.Item("DC001076")
                rs.Fields("DC001077").Value = RowG3.Item("DC001077")
                rs.Fields("DC001078").Value = RowG3.Item("DC001078")
                rs.Fields("DC001079").Value = RowG3.Item("DC001079")

                rs.Fields("DC001080").Value = RowG3.Item("DC001080")
                rs.Fields("DC001081").Value = RowG3.Item("DC001081")
                rs.Fields("DC001082").Value = RowG3.Item("DC001082")
                rs.Fields("DC001083").Value = RowG3.Item("DC001083")
                rs.Fields("DC001084").Value = RowG3.Item("DC001084")
                rs.Fields("DC001085").Value = RowG3.Item("DC001085")
                rs.Fields("DC001086").Value = RowG3.Item("DC001086")
                rs.Fields("DC001087").Value = RowG3.Item("DC001087")
                rs.Fields("DC001088").Value = RowG3.Item("DC001088")


                rs.Fields("DC001091").Value = RowG3.Item("DC001091")
                rs.Fields("DC001092").Value = RowG3.Item("DC001092")
                rs.Fields("DC001093").Value = RowG3.Item("DC001093")
                rs.Fields("DC001094").Value = RowG3.Item("DC001094")
                rs.Fields("DC001095").Value = RowG3.Item("DC001095")
                rs.Fields("DC001096").Value = RowG3.Item("DC001096")


                ' Some DF001 numbers exist only as an A and a B column: 20 to 22, 35 to 37, 57 to
                ' 59, 75, 83, 96 and 97. For those numbers no plain 8xx column is written, so a
                ' new field in this series has to follow the same split.
                rs.Fields("DF001801").Value = RowG3.Item("DF001801")
                rs.Fields("DF001802").Value = RowG3.Item("DF001802")
                rs.Fields("DF001803").Value = RowG3.Item("DF001803")
                rs.Fields("DF001804").Value = RowG3.Item("DF001804")
                rs.Fields("DF001805").Value = RowG3.Item("DF001805")
                rs.Fields("DF001806").Value = RowG3.Item("DF001806")
                rs.Fields("DF001807").Value = RowG3.Item("DF001807")
                rs.Fields("DF001808").Value = RowG3.Item("DF001808")
                rs.Fields("DF001809").Value = RowG3.Item("DF001809")
                rs.Fields("DF001810").Value = RowG3.Item("DF001810")
                rs.Fields("DF001811").Value = RowG3.Item("DF001811")
                rs.Fields("DF001812").Value = RowG3.Item("DF001812")
                rs.Fields("DF001813").Value = RowG3.Item("DF001813")
                rs.Fields("DF001814").Value = RowG3.Item("DF001814")
                rs.Fields("DF001815").Value = RowG3.Item("DF001815")
                rs.Fields("DF001816").Value = RowG3.Item("DF001816")
                rs.Fields("DF001817").Value = RowG3.Item("DF001817")
                rs.Fields("DF001818").Value = RowG3.Item("DF001818")
                rs.Fields("DF001819").Value = RowG3.Item("DF001819")
                rs.Fields("DF001A20").Value = RowG3.Item("DF001A20")
                rs.Fields("DF001B20").Value = RowG3.Item("DF001B20")

                rs.Fields("DF001A21").Value = RowG3.Item("DF001A21")
                rs.Fields("DF001B21").Value = RowG3.Item("DF001B21")

                rs.Fields("DF001A22").Value = RowG3.Item("DF001A22")
                rs.Fields("DF001B22").Value = RowG3.Item("DF001B22")

                rs.Fields("DF001823").Value = RowG3.Item("DF001823")
                rs.Fields("DF001824").Value = RowG3.Item("DF001824")
                rs.Fields("DF001825").Value = RowG3.Item("DF001825")
                rs.Fields("DF001826").Value = RowG3.Item("DF001826")
                rs.Fields("DF001827").Value = RowG3.Item("DF001827")
                rs.Fields("DF001828").Value = RowG3.Item("DF001828")
                rs.Fields("DF001829").Value = RowG3.Item("DF001829")
                rs.Fields("DF001830").Value = RowG3.Item("DF001830")
                rs.Fields("DF001831").Value = RowG3.Item("DF001831")
                rs.Fields("DF001832").Value = RowG3.Item("DF001832")
                rs.Fields("DF001833").Value = RowG3.Item("DF001833")
                rs.Fields("DF001834").Value = RowG3.Item("DF001834")

                rs.Fields("DF001A35").Value = RowG3.Item("DF001A35")
                rs.Fields("DF001B35").Value = RowG3.Item("DF001B35")

                rs.Fields("DF001A36").Value = RowG3.Item("DF001A36")
                rs.Fields("DF001B36").Value = RowG3.Item("DF001B36")

                rs.Fields("DF001A37").Value = RowG3.Item("DF001A37")
                rs.Fields("DF001B37").Value = RowG3.Item("DF001B37")


                rs.Fields("DF001838").Value = RowG3.Item("DF001838")
                rs.Fields("DF001839").Value = RowG3.Item("DF001839")
                rs.Fields("DF001840").Value = RowG3.Item("DF001840")
                rs.Fields("DF001841").Value = RowG3.Item("DF001841")
                rs.Fields("DF001842").Value = RowG3.Item("DF001842")
                rs.Fields("DF001843").Value = RowG3.Item("DF001843")
                rs.Fields("DF001844").Value = RowG3.Item("DF001844")
                rs.Fields("DF001845").Value = RowG3.Item("DF001845")
                rs.Fields("DF001846").Value = RowG3.Item("DF001846")
                rs.Fields("DF001847").Value = RowG3.Item("DF001847")
                rs.Fields("DF001848").Value = RowG3.Item("DF001848")
                rs.Fields("DF001849").Value = RowG3.Item("DF001849")
                rs.Fields("DF001850").Value = RowG3.Item("DF001850")
                rs.Fields("DF001851").Value = RowG3.Item("DF001851")
                rs.Fields("DF001852").Value = RowG3.Item("DF001852")
                rs.Fields("DF001853").Value = RowG3.Item("DF001853")
                rs.Fields("DF001854").Value = RowG3.Item("DF001854")
                rs.Fields("DF001855").Value = RowG3.Item("DF001855")
                rs.Fields("DF001856").Value = RowG3.Item("DF001856")

                rs.Fields("DF001A57").Value = RowG3.Item("DF001A57")
                rs.Fields("DF001B57").Value = RowG3.Item("DF001B57")

                rs.Fields("DF001A58").Value = RowG3.Item("DF001A58")
                rs.Fields("DF001B58").Value = RowG3.Item("DF001B58")

                rs.Fields("DF001A59").Value = RowG3.Item("DF001A59")
                rs.Fields("DF001B59").Value = RowG3.Item("DF001B59")

                rs.Fields("DF001860").Value = RowG3.Item("DF001860")
                rs.Fields("DF001861").Value = RowG3.Item("DF001861")
                rs.Fields("DF001862").Value = RowG3.Item("DF001862")
                rs.Fields("DF001863").Value = RowG3.Item("DF001863")
                rs.Fields("DF001864").Value = RowG3.Item("DF001864")
                rs.Fields("DF001865").Value = RowG3.Item("DF001865")
                rs.Fields("DF001866").Value = RowG3.Item("DF001866")
                rs.Fields("DF001867").Value = RowG3.Item("DF001867")
                rs.Fields("DF001868").Value = RowG3.Item("DF001868")
                rs.Fields("DF001869").Value = RowG3.Item("DF001869")
                rs.Fields("DF001870").Value = RowG3.Item("DF001870")
                rs.Fields("DF001871").Value = RowG3.Item("DF001871")
                rs.Fields("DF001872").Value = RowG3.Item("DF001872")
                rs.Fields("DF001873").Value = RowG3.Item("DF001873")
                rs.Fields("DF001874").Value = RowG3.Item("DF001874")

                rs.Fields("DF001A75").Value = RowG3.Item("DF001A75")
                rs.Fields("DF001B75").Value = RowG3.Item("DF001B75")

                rs.Fields("DF001876").Value = RowG3.Item("DF001876")
                rs.Fields("DF001877").Value = RowG3.Item("DF001877")
                rs.Fields("DF001878").Value = RowG3.Item("DF001878")
                rs.Fields("DF001879").Value = RowG3.Item("DF001879")
                rs.Fields("DF001880").Value = RowG3.Item("DF001880")
                rs.Fields("DF001881").Value = RowG3.Item("DF001881")
                rs.Fields("DF001882").Value = RowG3.Item("DF001882")

                rs.Fields("DF001A83").Value = RowG3.Item("DF001A83")
                rs.Fields("DF001B83").Value = RowG3.Item("DF001B83")

                rs.Fields("DF001884").Value = RowG3.Item("DF001884")
                rs.Fields("DF001885").Value = RowG3.Item("DF001885")
                rs.Fields("DF001886").Value = RowG3.Item("DF001886")
                rs.Fields("DF001887").Value = RowG3.Item("DF001887")
                rs.Fields("DF001888").Value = RowG3.Item("DF001888")
                rs.Fields("DF001889").Value = RowG3.Item("DF001889")
                rs.Fields("DF001890").Value = RowG3.Item("DF001890")
                rs.Fields("DF001891").Value = RowG3.Item("DF001891")
                rs.Fields("DF001892").Value = RowG3.Item("DF001892")
                rs.Fields("DF001893").Value = RowG3.Item("DF001893")
                rs.Fields("DF001894").Value = RowG3.Item("DF001894")
                rs.Fields("DF001895").Value = RowG3.Item("DF001895")

                rs.Fields("DF001A96").Value = RowG3.Item("DF001A96")
                rs.Fields("DF001B96").Value = RowG3.Item("DF001B96")

                rs.Fields("DF001A97").Value = RowG3.Item("DF001A97")
                rs.Fields("DF001B97").Value = RowG3.Item("DF001B97")

                rs.Fields("DF001898").Value = RowG3.Item("DF001898")
                rs.Fields("DF001899").Value = RowG3.Item("DF001899")
                rs.Fields("DF001900").Value = RowG3.Item("DF001900")
                rs.Fields("DF001901").Value = RowG3.Item("DF001901")
                rs.Fields("DF001902").Value = RowG3.Item("DF001902")
                rs.Fields("DF001903").Value = RowG3.Item("DF001903")
                rs.Fields("DF001904").Value = RowG3.Item("DF001904")
                rs.Fields("DF001905").Value = RowG3.Item("DF001905")
                rs.Fields("DF001906").Value = RowG3.Item("DF001906")
                rs.Fields("DF001907").Value = RowG3.Item("DF001907")
                rs.Fields("DF001908").Value = RowG3.Item("DF001908")
                rs.Fields("DF001909").Value = RowG3.Item("DF001909")
                rs.Fields("DF001910").Value = RowG3.Item("DF001910")
                rs.Fields("DF001911").Value = RowG3.Item("DF001911")
                rs.Fields("DF001912").Value = RowG3.Item("DF001912")
                rs.Fields("DF001913").Value = RowG3.Item("DF001913")
                rs.Fields("DF001914").Value = RowG3.Item("DF001914")
                rs.Fields("DF001915").Value = RowG3.Item("DF001915")
                rs.Fields("DF001916").Value = RowG3.Item("DF001916")
                rs.Fields("DF001917").Value = RowG3.Item("DF001917")

                ' DF001920 follows 917 directly, so 918 and 919 are not written.
                rs.Fields("DF001920").Value = RowG3.Item("DF001920")


                ' DN001001 to 056 form one run with no gaps and no A or B columns.
                rs.Fields("DN001001").Value = RowG3.Item("DN001001")
                rs.Fields("DN001002").Value = RowG3.Item("DN001002")
                rs.Fields("DN001003").Value = RowG3.Item("DN001003")
                rs.Fields("DN001004").Value = RowG3.Item("DN001004")
                rs.Fields("DN001005").Value = RowG3.Item("DN001005")
                rs.Fields("DN001006").Value = RowG3.Item("DN001006")
                rs.Fields("DN001007").Value = RowG3.Item("DN001007")
                rs.Fields("DN001008").Value = RowG3.Item("DN001008")
                rs.Fields("DN001009").Value = RowG3.Item("DN001009")
                rs.Fields("DN001010").Value = RowG3.Item("DN001010")
                rs.Fields("DN001011").Value = RowG3.Item("DN001011")
                rs.Fields("DN001012").Value = RowG3.Item("DN001012")
                rs.Fields("DN001013").Value = RowG3.Item("DN001013")
                rs.Fields("DN001014").Value = RowG3.Item("DN001014")
                rs.Fields("DN001015").Value = RowG3.Item("DN001015")
                rs.Fields("DN001016").Value = RowG3.Item("DN001016")
                rs.Fields("DN001017").Value = RowG3.Item("DN001017")
                rs.Fields("DN001018").Value = RowG3.Item("DN001018")
                rs.Fields("DN001019").Value = RowG3.Item("DN001019")
                rs.Fields("DN001020").Value = RowG3.Item("DN001020")
                rs.Fields("DN001021").Value = RowG3.Item("DN001021")
                rs.Fields("DN001022").Value = RowG3.Item("DN001022")
                rs.Fields("DN001023").Value = RowG3.Item("DN001023")
                rs.Fields("DN001024").Value = RowG3.Item("DN001024")
                rs.Fields("DN001025").Value = RowG3.Item("DN001025")
                rs.Fields("DN001026").Value = RowG3.Item("DN001026")
                rs.Fields("DN001027").Value = RowG3.Item("DN001027")
                rs.Fields("DN001028").Value = RowG3.Item("DN001028")
                rs.Fields("DN001029").Value = RowG3.Item("DN001029")
                rs.Fields("DN001030").Value = RowG3.Item("DN001030")
                rs.Fields("DN001031").Value = RowG3.Item("DN001031")
                rs.Fields("DN001032").Value = RowG3.Item("DN001032")
                rs.Fields("DN001033").Value = RowG3.Item("DN001033")
                rs.Fields("DN001034").Value = RowG3.Item("DN001034")
                rs.Fields("DN001035").Value = RowG3.Item("DN001035")
                rs.Fields("DN001036").Value = RowG3.Item("DN001036")
                rs.Fields("DN001037").Value = RowG3.Item("DN001037")
                rs.Fields("DN001038").Value = RowG3.Item("DN001038")
                rs.Fields("DN001039").Value = RowG3.Item("DN001039")
                rs.Fields("DN001040").Value = RowG3.Item("DN001040")
                rs.Fields("DN001041").Value = RowG3.Item("DN001041")
                rs.Fields("DN001042").Value = RowG3.Item("DN001042")
                rs.Fields("DN001043").Value = RowG3.Item("DN001043")
                rs.Fields("DN001044").Value = RowG3.Item("DN001044")
                rs.Fields("DN001045").Value = RowG3.Item("DN001045")
                rs.Fields("DN001046").Value = RowG3.Item("DN001046")
                rs.Fields("DN001047").Value = RowG3.Item("DN001047")
                rs.Fields("DN001048").Value = RowG3.Item("DN001048")
                rs.Fields("DN001049").Value = RowG3.Item("DN001049")
                rs.Fields("DN001050").Value = RowG3.Item("DN001050")

                rs.Fields("DN001051").Value = RowG3.Item("DN001051")
                rs.Fields("DN001052").Value = RowG3.Item("DN001052")
                rs.Fields("DN001053").Value = RowG3.Item("DN001053")
                rs.Fields("DN001054").Value = RowG3.Item("DN001054")
                rs.Fields("DN001055").Value = RowG3.Item("DN001055")
                rs.Fields("DN001056").Value = RowG3.Item("DN001056")

                ' ANNOTAZIONI is the only G3 column without a series prefix. It is copied like the
                ' rest, so a Null note stays Null, and there is no length check in this method.
                rs.Fields("ANNOTAZIONI").Value = RowG3.Item("ANNOTAZIONI")

                rs.Update()

            End If

        Next

        rs.Close()

        '-----------------------------------------------------------------------------------------------
        'G4
        '-----------------------------------------------------------------------------------------------
        If lblID.Text <> "0" Then


            ' All G4 rows for this ID are deleted and then rewritten from dsG4.
            Base.Execute(strDELETE("SQL") & "G4 WHERE ID=" & lblID.Text & "")

        End If

        Call rs.Open("SELECT * FROM G4", Base, ADODB.CursorTypeEnum.adOpenDynamic, ADODB.LockTypeEnum.adLockOptimistic)

        For I = 0 To dsG4.Tables("G4").Rows.Count - 1

            Dim RowG4 As DataRow = dsG4.Tables("G4").Rows.Item(I)

            If RowG4.RowState = DataRowState.Deleted = False Then

                rs.AddNew()

                rs.Fields("ID").Value = CLng(lblID.Text)
                rs.Fields("CodiceAZ").Value = CodAnaAzienda

                rs.Fields("PROGRESSIVO").Value = RowG4.Item("PROGRESSIVO")

                rs.Fields("CF").Value = RowG4.Item("CF")
                rs.Fields("MODULO").Value = RowG4.Item("MODULO")


                ' These complete the DB602 to DB609 groups whose other columns are written in the
                ' G2 section. DB601 has no 010 column in either table.
                rs.Fields("DB602010").Value = RowG4.Item("DB602010")
                rs.Fields("DB603010").Value = RowG4.Item("DB603010")
                rs.Fields("DB604010").Value = RowG4.Item("DB604010")
                rs.Fields("DB605010").Value = RowG4.Item("DB605010")
                rs.Fields("DB606010").Value = RowG4.Item("DB606010")
                rs.Fields("DB607010").Value = RowG4.Item("DB607010")
                rs.Fields("DB608010").Value = RowG4.Item("DB608010")
                rs.Fields("DB609010").Value = RowG4.Item("DB609010")

                ' 718 to 728 and 731 to 741 are written here, with 729 and 730 not written.
                rs.Fields("DB001718").Value = RowG4.Item("DB001718")
                rs.Fields("DB001719").Value = RowG4.Item("DB001719")
                rs.Fields("DB001720").Value = RowG4.Item("DB001720")
                rs.Fields("DB001721").Value = RowG4.Item("DB001721")
                rs.Fields("DB001722").Value = RowG4.Item("DB001722")
                rs.Fields("DB001723").Value = RowG4.Item("DB001723")
                rs.Fields("DB001724").Value = RowG4.Item("DB001724")
                rs.Fields("DB001725").Value = RowG4.Item("DB001725")
                rs.Fields("DB001726").Value = RowG4.Item("DB001726")
                rs.Fields("DB001727").Value = RowG4.Item("DB001727")
                rs.Fields("DB001728").Value = RowG4.Item("DB001728")

                rs.Fields("DB001731").Value = RowG4.Item("DB001731")
                rs.Fields("DB001732").Value = RowG4.Item("DB001732")
                rs.Fields("DB001733").Value = RowG4.Item("DB001733")
                rs.Fields("DB001734").Value = RowG4.Item("DB001734")
                rs.Fields("DB001735").Value = RowG4.Item("DB001735")
                rs.Fields("DB001736").Value = RowG4.Item("DB001736")
                rs.Fields("DB001737").Value = RowG4.Item("DB001737")
                rs.Fields("DB001738").Value = RowG4.Item("DB001738")
                rs.Fields("DB001739").Value = RowG4.Item("DB001739")
                rs.Fields("DB001740").Value = RowG4.Item("DB001740")
                rs.Fields("DB001741").Value = RowG4.Item("DB001741")


                ' 791 to 805 carry on the run that ends at 790 in the G2 section.
                rs.Fields("DB001791").Value = RowG4.Item("DB001791")
                rs.Fields("DB001792").Value = RowG4.Item("DB001792")
                rs.Fields("DB001793").Value = RowG4.Item("DB001793")
                rs.Fields("DB001794").Value = RowG4.Item("DB001794")
                rs.Fields("DB001795").Value = RowG4.Item("DB001795")
                rs.Fields("DB001796").Value = RowG4.Item("DB001796")
                rs.Fields("DB001797").Value = RowG4.Item("DB001797")
                rs.Fields("DB001798").Value = RowG4.Item("DB001798")
                rs.Fields("DB001799").Value = RowG4.Item("DB001799")
                rs.Fields("DB001800").Value = RowG4.Item("DB001800")
                rs.Fields("DB001801").Value = RowG4.Item("DB001801")
                rs.Fields("DB001802").Value = RowG4.Item("DB001802")
                rs.Fields("DB001803").Value = RowG4.Item("DB001803")
                rs.Fields("DB001804").Value = RowG4.Item("DB001804")
                rs.Fields("DB001805").Value = RowG4.Item("DB001805")


                rs.Fields("DC001053").Value = RowG4.Item("DC001053")
                rs.Fields("DC001054").Value = RowG4.Item("DC001054")
                rs.Fields("DC001055").Value = RowG4.Item("DC001055")
                rs.Fields("DC001056").Value = RowG4.Item("DC001056")
                rs.Fields("DC001057").Value = RowG4.Item("DC001057")
                rs.Fields("DC001058").Value = RowG4.Item("DC001058")
                rs.Fields("DC001059").Value = RowG4.Item("DC001059")
                rs.Fields("DC001060").Value = RowG4.Item("DC001060")
                rs.Fields("DC001061").Value = RowG4.Item("DC001061")
                rs.Fields("DC001062").Value = RowG4.Item("DC001062")
                rs.Fields("DC001063").Value = RowG4.Item("DC001063")
                rs.Fields("DC001064").Value = RowG4.Item("DC001064")
                rs.Fields("DC001065").Value = RowG4.Item("DC001065")
                rs.Fields("DC001066").Value = RowG4.Item("DC001066")
                rs.Fields("DC001067").Value = RowG4.Item("DC001067")
                rs.Fields("DC001068").Value = RowG4.Item("DC001068")
                rs.Fields("DC001069").Value = RowG4.Item("DC001069")
                rs.Fields("DC001070").Value = RowG4.Item("DC001070")
                rs.Fields("DC001071").Value = RowG4.Item("DC001071")
                rs.Fields("DC001072").Value = RowG4.Item("DC001072")
                rs.Fields("DC001073").Value = RowG4.Item("DC001073")
                rs.Fields("DC001074").Value = RowG4.Item("DC001074")
                rs.Fields("DC001075").Value = RowG4.Item("DC001075")

                rs.Update()

            End If

        Next

        rs.Close()

        '-----------------------------------------------------------------------------------------------
        'H
        '-----------------------------------------------------------------------------------------------
        If lblID.Text <> "0" Then


            ' All H rows for this ID are deleted and then rewritten from dsH.
            Base.Execute(strDELETE("SQL") & "H WHERE ID=" & lblID.Text & "")

        End If

        ' H follows the same delete-then-insert pattern as G1 to G4. It differs only in its AU001
        ' columns and in the single explicit conversion of AU001006.
        Call rs.Open("SELECT * FROM H", Base, ADODB.CursorTypeEnum.adOpenDynamic, ADODB.LockTypeEnum.adLockOptimistic)

        For I = 0 To dsH.Tables("H").Rows.Count - 1

            Dim RowH As DataRow = dsH.Tables("H").Rows.Item(I)

            If RowH.RowState = DataRowState.Deleted = False Then

                rs.AddNew()

                rs.Fields("ID").Value = CLng(lblID.Text)
                rs.Fields("CodiceAZ").Value = CodAnaAzienda

                rs.Fields("PROGRESSIVO").Value = RowH.Item("PROGRESSIVO")

                rs.Fields("CF").Value = RowH.Item("CF")
                rs.Fields("MODULO").Value = RowH.Item("MODULO")


                rs.Fields("AU001001").Value = RowH.Item("AU001001")
                rs.Fields("AU001002").Value = RowH.Item("AU001002")
                rs.Fields("AU001003").Value = RowH.Item("AU001003")
                rs.Fields("AU001004").Value = RowH.Item("AU001004")
                rs.Fields("AU001005").Value = RowH.Item("AU001005")

                ' This is the only value converted explicitly before storing. An empty AU001006
                ' is stored as Null, as the other columns are. A number is
                ' turned into text using the current culture.
                If IsDBNull(RowH.Item("AU001006")) Then
                    ' Passing DBNull through keeps the column Null. CStr raises an error when
                    ' given DBNull, which is why the test has to come before the conversion.
                    rs.Fields("AU001006").Value = RowH.Item("AU001006")
                Else
                    ' Example: the Decimal 1234.5 is stored as "1234,5" under an Italian culture
                    ' and as "1234.5" under an English one, so the same value can reach the table
                    ' as different text on different machines.
                    rs.Fields("AU001006").Value = CStr(RowH.Item("AU001006"))
                End If

                rs.Fields("AU001007").Value = RowH.Item("AU001007")
                rs.Fields("AU001008").Value = RowH.Item("AU001008")
                rs.Fields("AU001009").Value = RowH.Item("AU001009")
                rs.Fields("AU001010").Value = RowH.Item("AU001010")
                rs.Fields("AU001011").Value = RowH.Item("AU001011")

                rs.Fields("AU001012").Value = RowH.Item("AU001012")
                rs.Fields("AU001013").Value = RowH.Item("AU001013")
                rs.Fields("AU001014").Value = RowH.Item("AU001014")
                rs.Fields("AU001015").Value = RowH.Item("AU001015")
                rs.Fields("AU001016").Value = RowH.Item("AU001016")
                rs.Fields("AU001017").Value = RowH.Item("AU001017")
                rs.Fields("AU001018").Value = RowH.Item("AU001018")
                rs.Fields("AU001019").Value = RowH.Item("AU001019")
                rs.Fields("AU001020").Value = RowH.Item("AU001020")

                ' AU001021 and 023 to 028 are not written, and 022 stands alone before 029.
                rs.Fields("AU001022").Value = RowH.Item("AU001022")

                rs.Fields("AU001029").Value = RowH.Item("AU001029")
                rs.Fields("AU001030").Value = RowH.Item("AU001030")
                rs.Fields("AU001031").Value = RowH.Item("AU001031")
                rs.Fields("AU001032").Value = RowH.Item("AU001032")
                rs.Fields("AU001033").Value = RowH.Item("AU001033")
                rs.Fields("AU001034").Value = RowH.Item("AU001034")
                rs.Fields("AU001035").Value = RowH.Item("AU001035")
                rs.Fields("AU001036").Value = RowH.Item("AU001036")
                rs.Fields("AU001037").Value = RowH.Item("AU001037")
                rs.Fields("AU001038").Value = RowH.Item("AU001038")
                rs.Fields("AU001039").Value = RowH.Item("AU001039")
                rs.Fields("AU001040").Value = RowH.Item("AU001040")
                rs.Fields("AU001041").Value = RowH.Item("AU001041")
                rs.Fields("AU001042").Value = RowH.Item("AU001042")

                ' 043 to 051 are not written. The next gaps are 063 to 070 and 074 to 100.
                rs.Fields("AU001052").Value = RowH.Item("AU001052")
                rs.Fields("AU001053").Value = RowH.Item("AU001053")
                rs.Fields("AU001054").Value = RowH.Item("AU001054")
                rs.Fields("AU001055").Value = RowH.Item("AU001055")
                rs.Fields("AU001056").Value = RowH.Item("AU001056")
                rs.Fields("AU001057").Value = RowH.Item("AU001057")
                rs.Fields("AU001058").Value = RowH.Item("AU001058")
                rs.Fields("AU001059").Value = RowH.Item("AU001059")
                rs.Fields("AU001060").Value = RowH.Item("AU001060")
                rs.Fields("AU001061").Value = RowH.Item("AU001061")
                rs.Fields("AU001062").Value = RowH.Item("AU001062")

                rs.Fields("AU001071").Value = RowH.Item("AU001071")
                rs.Fields("AU001072").Value = RowH.Item("AU001072")
                rs.Fields("AU001073").Value = RowH.Item("AU001073")

                rs.Fields("AU001101").Value = RowH.Item("AU001101")
                rs.Fields("AU001102").Value = RowH.Item("AU001102")
                rs.Fields("AU001103").Value = RowH.Item("AU001103")
                rs.Fields("AU001104").Value = RowH.Item("AU001104")
                rs.Fields("AU001105").Value = RowH.Item("AU001105")
                rs.Fields("AU001106").Value = RowH.Item("AU001106")
                rs.Fields("AU001107").Value = RowH.Item("AU001107")
                rs.Fields("AU001108").Value = RowH.Item("AU001108")

                ' 109 to 130 are not written, and this is the last block, 131 to 138.
                rs.Fields("AU001131").Value = RowH.Item("AU001131")
                rs.Fields("AU001132").Value = RowH.Item("AU001132")
                rs.Fields("AU001133").Value = RowH.Item("AU001133")
                rs.Fields("AU001134").Value = RowH.Item("AU001134")
                rs.Fields("AU001135").Value = RowH.Item("AU001135")
                rs.Fields("AU001136").Value = RowH.Item("AU001136")
                rs.Fields("AU001137").Value = RowH.Item("AU001137")
                rs.Fields("AU001138").Value = RowH.Item("AU001138")

                rs.Update()

            End If

        Next

        rs.Close()

        '-----------------------------------------------------------------------------------------------
        'L
        '-----------------------------------------------------------------------------------------------
        If lblID.Text <> "0" Then


            ' All L rows for this ID are deleted and then rewritten from dsL.
            Base.Execute(strDELETE("SQL") & "L WHERE ID=" & lblID.Text & "")

        End If

        Call rs.Open("SELECT * FROM L", Base, ADODB.CursorTypeEnum.adOpenDynamic, ADODB.LockTypeEnum.adLockOptimistic)

        For I = 0 To dsL.Tables("L").Rows.Count - 1

            Dim RowL As DataRow = dsL.Tables("L").Rows.Item(I)

            If RowL.RowState = DataRowState.Deleted = False Then

                rs.AddNew()

                rs.Fields("ID").Value = CLng(lblID.Text)
                rs.Fields("CodiceAZ").Value = CodAnaAzienda

                rs.Fields("PROGRESSIVO").Value = RowL.Item("PROGRESSIVO")

                rs.Fields("CF").Value = RowL.Item("CF")
                rs.Fields("MODULO").Value = RowL.Item("MODULO")


                ' The L columns repeat one pattern across five hundreds groups, 0, 1, 2, 3 and 4.
                ' Each group holds numbers 01 to 13 and 19 to 22, and 14 to 18 are not written in
                ' any group. Every line stands on its own, so a suffix added to one group is not
                ' added to the others.
                rs.Fields("LB001001").Value = RowL.Item("LB001001")
                rs.Fields("LB001002").Value = RowL.Item("LB001002")
                rs.Fields("LB001003").Value = RowL.Item("LB001003")
                rs.Fields("LB001004").Value = RowL.Item("LB001004")
                rs.Fields("LB001005").Value = RowL.Item("LB001005")
                rs.Fields("LB001006").Value = RowL.Item("LB001006")
                rs.Fields("LB001007").Value = RowL.Item("LB001007")
                rs.Fields("LB001008").Value = RowL.Item("LB001008")
                rs.Fields("LB001009").Value = RowL.Item("LB001009")
                rs.Fields("LB001010").Value = RowL.Item("LB001010")
                rs.Fields("LB001011").Value = RowL.Item("LB001011")
                rs.Fields("LB001012").Value = RowL.Item("LB001012")
                rs.Fields("LB001013").Value = RowL.Item("LB001013")

                rs.Fields("LB001019").Value = RowL.Item("LB001019")
                rs.Fields("LB001020").Value = RowL.Item("LB001020")
                rs.Fields("LB001021").Value = RowL.Item("LB001021")
                rs.Fields("LB001022").Value = RowL.Item("LB001022")

                rs.Fields("LB001101").Value = RowL.Item("LB001101")
                rs.Fields("LB001102").Value = RowL.Item("LB001102")
                rs.Fields("LB001103").Value = RowL.Item("LB001103")
                rs.Fields("LB001104").Value = RowL.Item("LB001104")
                rs.Fields("LB001105").Value = RowL.Item("LB001105")
                rs.Fields("LB001106").Value = RowL.Item("LB001106")
                rs.Fields("LB001107").Value = RowL.Item("LB001107")
                rs.Fields("LB001108").Value = RowL.Item("LB001108")
                rs.Fields("LB001109").Value = RowL.Item("LB001109")
                rs.Fields("LB001110").Value = RowL.Item("LB001110")
                rs.Fields("LB001111").Value = RowL.Item("LB001111")
                rs.Fields("LB001112").Value = RowL.Item("LB001112")
                rs.Fields("LB001113").Value = RowL.Item("LB001113")

                rs.Fields("LB001119").Value = RowL.Item("LB001119")
                rs.Fields("LB001120").Value = RowL.Item("LB001120")
                rs.Fields("LB001121").Value = RowL.Item("LB001121")
                rs.Fields("LB001122").Value = RowL.Item("LB001122")

                rs.Fields("LB001201").Value = RowL.Item("LB001201")
                rs.Fields("LB001202").Value = RowL.Item("LB001202")
                rs.Fields("LB001203").Value = RowL.Item("LB001203")
                rs.Fields("LB001204").Value = RowL.Item("LB001204")
                rs.Fields("LB001205").Value = RowL.Item("LB001205")
                rs.Fields("LB001206").Value = RowL.Item("LB001206")
                rs.Fields("LB001207").Value = RowL.Item("LB001207")
                rs.Fields("LB001208").Value = RowL.Item("LB001208")
                rs.Fields("LB001209").Value = RowL.Item("LB001209")
                rs.Fields("LB001210").Value = RowL.Item("LB001210")
                rs.Fields("LB001211").Value = RowL.Item("LB001211")
                rs.Fields("LB001212").Value = RowL.Item("LB001212")
                rs.Fields("LB001213").Value = RowL.Item("LB001213")

                rs.Fields("LB001219").Value = RowL.Item("LB001219")
                rs.Fields("LB001220").Value = RowL.Item("LB001220")
                rs.Fields("LB001221").Value = RowL.Item("LB001221")
                rs.Fields("LB001222").Value = RowL.Item("LB001222")


                rs.Fields("LB001301").Value = RowL.Item("LB001301")
                rs.Fields("LB001302").Value = RowL.Item("LB001302")
                rs.Fields("LB001303").Value = RowL.Item("LB001303")
                rs.Fields("LB001304").Value = RowL.Item("LB001304")
                rs.Fields("LB001305").Value = RowL.Item("LB001305")
                rs.Fields("LB001306").Value = RowL.Item("LB001306")
                rs.Fields("LB001307").Value = RowL.Item("LB001307")
                rs.Fields("LB001308").Value = RowL.Item("LB001308")
                rs.Fields("LB001309").Value = RowL.Item("LB001309")
                rs.Fields("LB001310").Value = RowL.Item("LB001310")
                rs.Fields("LB001311").Value = RowL.Item("LB001311")
                rs.Fields("LB001312").Value = RowL.Item("LB001312")
                rs.Fields("LB001313").Value = RowL.Item("LB001313")

                rs.Fields("LB001319").Value = RowL.Item("LB001319")
                rs.Fields("LB001320").Value = RowL.Item("LB001320")
                rs.Fields("LB001321").Value = RowL.Item("LB001321")
                rs.Fields("LB001322").Value = RowL.Item("LB001322")

                rs.Fields("LB001401").Value = RowL.Item("LB001401")
                rs.Fields("LB001402").Value = RowL.Item("LB001402")
                rs.Fields("LB001403").Value = RowL.Item("LB001403")
                rs.Fields("LB001404").Value = RowL.Item("LB001404")
                rs.Fields("LB001405").Value = RowL.Item("LB001405")
                rs.Fields("LB001406").Value = RowL.Item("LB001406")
                rs.Fields("LB001407").Value = RowL.Item("LB001407")
                rs.Fields("LB001408").Value = RowL.Item("LB001408")
                rs.Fields("LB001409").Value = RowL.Item("LB001409")
                rs.Fields("LB001410").Value = RowL.Item("LB001410")
                rs.Fields("LB001411").Value = RowL.Item("LB001411")
                rs.Fields("LB001412").Value = RowL.Item("LB001412")
                rs.Fields("LB001413").Value = RowL.Item("LB001413")

                rs.Fields("LB001419").Value = RowL.Item("LB001419")
                rs.Fields("LB001420").Value = RowL.Item("LB001420")
                rs.Fields("LB001421").Value = RowL.Item("LB001421")
                rs.Fields("LB001422").Value = RowL.Item("LB001422")

                rs.Update()

            End If

            ' Only the L loop yields to the message queue, once per row, which keeps the wait form
            ' painted. The form is disabled and the autosave timer stopped, so neither user input
            ' nor a timer tick can start another save meanwhile.
            Application.DoEvents()

        Next

        ' Closing the L recordset is the last use of rs. The only step left before the UI is
        ' restored is the commit.
        rs.Close()


        ' CommitTrans is also reached after errors the user chose to skip, because Resume Next
        ' carries the method on to this point. Only the "N" answer in Errore leads to
        ' RollbackTrans.
        Base.CommitTrans()

        ' On success the form is enabled before the wait form closes, and it is refreshed last so
        ' it repaints once the wait form is gone.
        Me.Enabled = True

        ' CloseWaitForm is called only while the wait form is still up.
        If SplashScreenManagerAttesa.IsSplashFormVisible Then
            SplashScreenManagerAttesa.CloseWaitForm()
        End If
        ' Lets the wait form finish closing before the form repaints.
        Application.DoEvents()

        Me.Refresh()

        ' Keeps the success path from falling into Errore.
        Exit Sub

' Errore handles any error raised after On Error GoTo, from the wait form calls through to
' CommitTrans. One handler serves every section, so it receives only the error and not the table
' being written when it happened.
Errore:

        ' The error path repeats the cleanup, because jumping here skips the normal exit. After
        ' Resume Next the save continues with the form already enabled and the wait form closed,
        ' so the remaining sections run without either.
        Me.Enabled = True
        ' On a second error after a resumed first one, the form is already enabled and the wait
        ' form is gone. This test is then false and CloseWaitForm is skipped.
        If SplashScreenManagerAttesa.IsSplashFormVisible Then
            SplashScreenManagerAttesa.CloseWaitForm()
        End If
        ' GestioneERRORE receives the error number, the description and a location made from the
        ' form caption plus " Salva". Any answer other than "N" resumes at the statement after the
        ' failing one, and the save carries on from there. "N" rolls back the changes made so far
        ' and reaches End, which stops the whole application at once.
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " Salva", False) <> "N" Then Resume Next
        ' RollbackTrans undoes the header, the CT change and every delete and insert made since
        ' BeginTrans. The form and the wait form were already reset above, so nothing on screen is
        ' left to restore before End.
        Base.RollbackTrans()
        End

    End Sub


End Class
