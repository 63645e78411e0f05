Imports ADODB
Imports DevExpress.Utils
Imports CU2026.CU_2026_parametric.basCommon
Imports DevExpress.XtraEditors

Partial Public Class frmCU
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm


    ''' <summary>
    ''' Fills every drop-down on the form with its fixed list of codes, and fills the two country
    ''' lists from _PAESI_INTERNAZIONALI. Each combo is cleared before it is filled, so calling this
    ''' again rebuilds the lists instead of appending duplicates. Each Add takes the display text,
    ''' the stored value and an image index, and -1 means no image.
    ''' </summary>
    Private Sub RiempiCombo()
        ' Any runtime error in the body jumps to ErrDescription. The handler can resume at the
        ' next statement, so code added here must cope with a preceding line having failed without
        ' any visible sign.
        On Error GoTo ErrDescription

        ' Three items result here: the blank, "1" and "2". For the numbered entries the display
        ' text and the stored value are the same string, so the value read back is exactly the
        ' label the user picked.
        cmbCASIDIESCLUSIONE.Properties.Items.Clear()
        ' The blank first entry lets the field be left empty, and its stored value is an empty
        ' string.
        cmbCASIDIESCLUSIONE.Properties.Items.Add("", "", -1)
        cmbCASIDIESCLUSIONE.Properties.Items.Add("1", "1", -1)
        cmbCASIDIESCLUSIONE.Properties.Items.Add("2", "2", -1)

        ' Only three choices exist: the blank, "1" and "99". The values are strings, not numbers,
        ' so a value read back from this combo is the text "99".
        cmbEVENTIECCEZ.Properties.Items.Clear()
        ' The blank entry here stores "0", not "" as in cmbCASIDIESCLUSIONE. Code that reads the
        ' value back must treat "0" as no choice for this combo and for every other combo whose
        ' blank stores "0".
        cmbEVENTIECCEZ.Properties.Items.Add("", "0", -1)
        cmbEVENTIECCEZ.Properties.Items.Add("1", "1", -1)
        ' Nothing between "1" and "99" is offered, so a stored value such as "2" has no matching
        ' entry in this list.
        cmbEVENTIECCEZ.Properties.Items.Add("99", "99", -1)


        ' The stored values are single letters, or "" for the blank entry.
        cmbSESSO.Properties.Items.Clear()
        ' Unlike cmbEVENTIECCEZ, the blank here stores an empty string, so a check for no choice
        ' on this combo has to test for "" rather than "0".
        cmbSESSO.Properties.Items.Add("", "", -1)
        cmbSESSO.Properties.Items.Add("M", "M", -1)
        cmbSESSO.Properties.Items.Add("F", "F", -1)


        ' The codes are one or two characters long and are stored exactly as written in the second
        ' argument.
        cmbCATECORIEPARTICOLARI.Properties.Items.Clear()
        ' The stored value is the code before the dash. The text after the dash is for display
        ' only.
        cmbCATECORIEPARTICOLARI.Properties.Items.Add("", "", -1)
        ' Worked case: picking "AA - Pensionati privati" stores "AA". The label and the value are
        ' passed separately, so rewording the text after the dash leaves every saved value
        ' unchanged, while changing the second argument changes what is saved.
        cmbCATECORIEPARTICOLARI.Properties.Items.Add("AA - Pensionati privati", "AA", -1)
        ' "AB" is the third item, counting the blank as the first and "AA" as the second.
        cmbCATECORIEPARTICOLARI.Properties.Items.Add("AB - Pensionati pubblici", "AB", -1)
        cmbCATECORIEPARTICOLARI.Properties.Items.Add("AC - Pensionati in cumulo o totalizzazione", "AC", -1)
        cmbCATECORIEPARTICOLARI.Properties.Items.Add("AD - Pensionati da lavoro autonomo", "AD", -1)
        ' The one-letter codes follow the four two-letter A codes in the order they are added,
        ' since the list is not sorted, so "B" appears after "AD".
        cmbCATECORIEPARTICOLARI.Properties.Items.Add("B - Pensionati da casellario pensionistico", "B", -1)
        cmbCATECORIEPARTICOLARI.Properties.Items.Add("C - Insegnanti universitari, compresi docenti, incaricati, ricercatori e assimilati", "C", -1)
        cmbCATECORIEPARTICOLARI.Properties.Items.Add("D - Insegnanti e presidi di scuola media", "D", -1)
        cmbCATECORIEPARTICOLARI.Properties.Items.Add("E - Insegnanti e direttori di scuola elementare e materna", "E", -1)
        ' The stored "F" here is the same string that cmbSESSO stores, so a value taken alone does
        ' not show which of the two combos it came from.
        cmbCATECORIEPARTICOLARI.Properties.Items.Add("F - Graduati e truppa", "F", -1)
        cmbCATECORIEPARTICOLARI.Properties.Items.Add("G - Sottufficiali", "G", -1)
        cmbCATECORIEPARTICOLARI.Properties.Items.Add("H - Ufficiali", "H", -1)
        cmbCATECORIEPARTICOLARI.Properties.Items.Add("K - Magistrati", "K", -1)
        ' "L" is the last one-letter code before the T group. After it come T1 to T4 and then the
        ' Z codes.
        cmbCATECORIEPARTICOLARI.Properties.Items.Add("L - Dipendenti all'estero", "L", -1)
        ' ChrW(160) is a non-breaking space. Joined with the " a" that follows, it leaves two
        ' space characters in the text. Any comparison against this description must include that
        ' character, and the same applies to T2 and T3.
        cmbCATECORIEPARTICOLARI.Properties.Items.Add("T1 - Indennità" & ChrW(160) & " a parlamentare o a giudice costituzionale", "T1", -1)
        cmbCATECORIEPARTICOLARI.Properties.Items.Add("T2 - Assegno vitalizio diretto o di reversibilità" & ChrW(160) & " a parlamentare o a giudice costituzionale", "T2", -1)
        cmbCATECORIEPARTICOLARI.Properties.Items.Add("T3 - Indennità" & ChrW(160) & " o assegno vitalizio a parlamentare cessato dal mandato in corso d'anno", "T3", -1)
        ' T4 has no ChrW(160) in its text, so only T1, T2 and T3 carry the non-breaking space.
        cmbCATECORIEPARTICOLARI.Properties.Items.Add("T4 - Corte Costituzionale categoria ad esaurimento", "T4", -1)
        ' "Z" is a complete code of its own. "Z2", "Z3" and "Z4" are separate values, and a test
        ' that looks only at the first character would treat all four alike.
        cmbCATECORIEPARTICOLARI.Properties.Items.Add("Z - Eredi", "Z", -1)
        ' The note in brackets is part of the label only, and the value saved for this entry is
        ' just "Z2".
        cmbCATECORIEPARTICOLARI.Properties.Items.Add("Z2 - Ex coniuge (in caso di procedure di pignoramento presso terzi)", "Z2", -1)
        cmbCATECORIEPARTICOLARI.Properties.Items.Add("Z3 - Soci di cooperative artigiane di cui legge n. 208 del 2005", "Z3", -1)
        ' This is the last entry. The combo ends up with 22 items: the blank and 21 codes.
        cmbCATECORIEPARTICOLARI.Properties.Items.Add("Z4 - Dipendenti di ditta appaltatrice inadempiente", "Z4", -1)


        ' The blank entry is added before the query so it stays first, ahead of the alphabetical
        ' countries.
        cmbECODICESTATO.Properties.Items.Clear()
        ' The value is the same empty string that the other text-code combos use, so a country
        ' left unset reads back as "" rather than "0".
        cmbECODICESTATO.Properties.Items.Add("", "", -1)
        ' The second country list gets the same blank entry here and the same rows in the loop
        ' below.
        cmbDB001377.Properties.Items.Clear()
        ' Because this blank is also added before the query, index 0 of both country lists is the
        ' blank entry, and the first country from the table sits at index 1.
        cmbDB001377.Properties.Items.Add("", "", -1)

        ' The recordset is local to this method. Apart from Close, nothing touches it again once
        ' the loop ends.
        Dim rsP001291 As Recordset
        ' A newly created Recordset is closed. If Open below fails and the handler resumes, State
        ' is still closed, so the While test skips the loop instead of reading fields. The Close
        ' after the loop then raises its own error, because ADO does not allow closing a recordset
        ' that is not open, and the handler is entered a second time.
        rsP001291 = New Recordset
        ' Base must be an open connection when this runs, or Open raises an error and control goes
        ' to the handler. Nothing sorts the items afterwards, so the ORDER BY sets the
        ' alphabetical order of both country lists. The records are read once, front to back, with
        ' a read-only lock.
        rsP001291.Open("SELECT * FROM [_PAESI_INTERNAZIONALI] ORDER BY DESCRIZIONE", Base, CursorTypeEnum.adOpenKeyset, LockTypeEnum.adLockReadOnly)
        ' If the table is empty, both country combos keep only their blank entry.
        While rsP001291.State = ObjectStateEnum.adStateOpen AndAlso rsP001291.EOF = False
            ' The display text is the description followed by the code in brackets, with no space
            ' between them. For example, DESCRIZIONE "ABC" with CODICE "X1" shows as "ABC(X1)".
            ' The stored value is the code alone.
            cmbECODICESTATO.Properties.Items.Add(rsP001291.Fields("DESCRIZIONE").Value & "(" & rsP001291.Fields("CODICE").Value & ")", rsP001291.Fields("CODICE").Value, -1)
            ' Filled in the same pass as cmbECODICESTATO, so both country lists hold the same
            ' entries in the same order.
            cmbDB001377.Properties.Items.Add(rsP001291.Fields("DESCRIZIONE").Value & "(" & rsP001291.Fields("CODICE").Value & ")", rsP001291.Fields("CODICE").Value, -1)
            ' After the last row, EOF turns True and the loop stops. Worked case: a table with
            ' three rows gives each country combo four items, the blank plus three countries.
            rsP001291.MoveNext()
        End While
        ' Reached only when the loop ends without an error.
        rsP001291.Close()


        ' Like cmbEVENTIECCEZ, this combo stores "0" for its blank entry. "1" to "4" are each
        ' stored as the same string they show.
        cmbDB001011.Properties.Items.Clear()
        ' The blank is at index 0, so "1" is at index 1 and "4" at index 4. Position and value
        ' agree in this list, which is not true of the lists with gaps further down.
        cmbDB001011.Properties.Items.Add("", "0", -1)
        cmbDB001011.Properties.Items.Add("1", "1", -1)
        cmbDB001011.Properties.Items.Add("2", "2", -1)
        cmbDB001011.Properties.Items.Add("3", "3", -1)
        cmbDB001011.Properties.Items.Add("4", "4", -1)


        ' cmbDB001397 and cmbDB001390 get identical lists: blank ("0"), "1" and "2". Each list is
        ' written out in full.
        cmbDB001397.Properties.Items.Clear()
        cmbDB001397.Properties.Items.Add("", "0", -1)
        cmbDB001397.Properties.Items.Add("1", "1", -1)
        cmbDB001397.Properties.Items.Add("2", "2", -1)

        cmbDB001390.Properties.Items.Clear()
        cmbDB001390.Properties.Items.Add("", "0", -1)
        cmbDB001390.Properties.Items.Add("1", "1", -1)
        cmbDB001390.Properties.Items.Add("2", "2", -1)


        ' There are nine items in all: the blank, stored as "0", and the eight codes "21" to "28".
        cmbDB001464.Properties.Items.Clear()
        cmbDB001464.Properties.Items.Add("", "0", -1)
        ' Only these values can be picked. cmbDB001555 holds the same list, and nothing links the
        ' two, so each must be edited on its own.
        cmbDB001464.Properties.Items.Add("21", "21", -1)
        cmbDB001464.Properties.Items.Add("22", "22", -1)
        cmbDB001464.Properties.Items.Add("23", "23", -1)
        cmbDB001464.Properties.Items.Add("24", "24", -1)
        cmbDB001464.Properties.Items.Add("25", "25", -1)
        cmbDB001464.Properties.Items.Add("26", "26", -1)
        cmbDB001464.Properties.Items.Add("27", "27", -1)
        ' This is the last of the eight codes, and the list ends at "28".
        cmbDB001464.Properties.Items.Add("28", "28", -1)

        ' There are eleven items: the blank ("0") and ten codes. The codes are not consecutive,
        ' because 1, 3, 5, 7 and 10 to 12 are missing, so only the listed values can be stored.
        cmbDB001462.Properties.Items.Clear()
        cmbDB001462.Properties.Items.Add("", "0", -1)
        ' Same values as cmbDB001553. Each list is written out separately.
        cmbDB001462.Properties.Items.Add("2", "2", -1)
        cmbDB001462.Properties.Items.Add("4", "4", -1)
        cmbDB001462.Properties.Items.Add("6", "6", -1)
        cmbDB001462.Properties.Items.Add("8", "8", -1)
        cmbDB001462.Properties.Items.Add("9", "9", -1)
        cmbDB001462.Properties.Items.Add("13", "13", -1)
        cmbDB001462.Properties.Items.Add("14", "14", -1)
        cmbDB001462.Properties.Items.Add("15", "15", -1)
        cmbDB001462.Properties.Items.Add("16", "16", -1)
        ' The last code is "17", and nothing above it is offered.
        cmbDB001462.Properties.Items.Add("17", "17", -1)

        ' Here the blank stores "" rather than "0", as it also does in cmbDB001486 below, so these
        ' two letter-code combos read back "" when left unset.
        cmbDB001473.Properties.Items.Clear()
        cmbDB001473.Properties.Items.Add("", "", -1)
        cmbDB001473.Properties.Items.Add("A", "A", -1)
        cmbDB001473.Properties.Items.Add("B", "B", -1)

        ' There are seven items: the blank and six letters. The letters do not form a continuous
        ' run, because E to H and J to L are not offered.
        cmbDB001486.Properties.Items.Clear()
        cmbDB001486.Properties.Items.Add("", "", -1)
        cmbDB001486.Properties.Items.Add("A", "A", -1)
        cmbDB001486.Properties.Items.Add("B", "B", -1)
        cmbDB001486.Properties.Items.Add("C", "C", -1)
        cmbDB001486.Properties.Items.Add("D", "D", -1)
        cmbDB001486.Properties.Items.Add("I", "I", -1)
        cmbDB001486.Properties.Items.Add("M", "M", -1)

        ' The numbered choices start at "2", and there is no "1" in this list.
        cmbDB001484.Properties.Items.Clear()
        cmbDB001484.Properties.Items.Add("", "0", -1)
        cmbDB001484.Properties.Items.Add("2", "2", -1)
        cmbDB001484.Properties.Items.Add("3", "3", -1)
        cmbDB001484.Properties.Items.Add("4", "4", -1)
        ' There are five items: the blank ("0") and "2" to "5".
        cmbDB001484.Properties.Items.Add("5", "5", -1)

        ' There are nine items, identical to cmbDB001464: the blank ("0") and "21" to "28", in the
        ' same order.
        cmbDB001555.Properties.Items.Clear()
        cmbDB001555.Properties.Items.Add("", "0", -1)
        cmbDB001555.Properties.Items.Add("21", "21", -1)
        cmbDB001555.Properties.Items.Add("22", "22", -1)
        cmbDB001555.Properties.Items.Add("23", "23", -1)
        cmbDB001555.Properties.Items.Add("24", "24", -1)
        cmbDB001555.Properties.Items.Add("25", "25", -1)
        cmbDB001555.Properties.Items.Add("26", "26", -1)
        cmbDB001555.Properties.Items.Add("27", "27", -1)
        cmbDB001555.Properties.Items.Add("28", "28", -1)

        ' There are eleven items, matching cmbDB001462 value for value and in the same order.
        cmbDB001553.Properties.Items.Clear()
        cmbDB001553.Properties.Items.Add("", "0", -1)
        cmbDB001553.Properties.Items.Add("2", "2", -1)
        cmbDB001553.Properties.Items.Add("4", "4", -1)
        cmbDB001553.Properties.Items.Add("6", "6", -1)
        cmbDB001553.Properties.Items.Add("8", "8", -1)
        cmbDB001553.Properties.Items.Add("9", "9", -1)
        cmbDB001553.Properties.Items.Add("13", "13", -1)
        cmbDB001553.Properties.Items.Add("14", "14", -1)
        cmbDB001553.Properties.Items.Add("15", "15", -1)
        cmbDB001553.Properties.Items.Add("16", "16", -1)
        ' The list ends at "17", as cmbDB001462 does.
        cmbDB001553.Properties.Items.Add("17", "17", -1)


        ' cmbDB001614 and cmbDB001591 each get three items: blank ("0"), "1" and "2".
        cmbDB001614.Properties.Items.Clear()
        cmbDB001614.Properties.Items.Add("", "0", -1)
        cmbDB001614.Properties.Items.Add("1", "1", -1)
        cmbDB001614.Properties.Items.Add("2", "2", -1)

        cmbDB001591.Properties.Items.Clear()
        cmbDB001591.Properties.Items.Add("", "0", -1)
        cmbDB001591.Properties.Items.Add("1", "1", -1)
        cmbDB001591.Properties.Items.Add("2", "2", -1)

        ' This list is one entry longer than the two above: blank ("0") and "1" to "3".
        cmbDB001571.Properties.Items.Clear()
        cmbDB001571.Properties.Items.Add("", "0", -1)
        cmbDB001571.Properties.Items.Add("1", "1", -1)
        cmbDB001571.Properties.Items.Add("2", "2", -1)
        cmbDB001571.Properties.Items.Add("3", "3", -1)


        ' Same values as cmbDB001753 and cmbDB001751. A change to the codes has to be made in all
        ' three places.
        cmbDB001755.Properties.Items.Clear()
        ' Each of the three lists holds eighteen items: the blank plus seventeen codes, "1" to
        ' "12" and "14" to "18".
        cmbDB001755.Properties.Items.Add("", "0", -1)
        cmbDB001755.Properties.Items.Add("1", "1", -1)
        cmbDB001755.Properties.Items.Add("2", "2", -1)
        cmbDB001755.Properties.Items.Add("3", "3", -1)
        cmbDB001755.Properties.Items.Add("4", "4", -1)
        cmbDB001755.Properties.Items.Add("5", "5", -1)
        cmbDB001755.Properties.Items.Add("6", "6", -1)
        cmbDB001755.Properties.Items.Add("7", "7", -1)
        cmbDB001755.Properties.Items.Add("8", "8", -1)
        cmbDB001755.Properties.Items.Add("9", "9", -1)
        cmbDB001755.Properties.Items.Add("10", "10", -1)
        cmbDB001755.Properties.Items.Add("11", "11", -1)
        cmbDB001755.Properties.Items.Add("12", "12", -1)
        ' "13" is skipped here, and the two matching lists skip it too, so all three jump from
        ' "12" to "14".
        cmbDB001755.Properties.Items.Add("14", "14", -1)
        cmbDB001755.Properties.Items.Add("15", "15", -1)
        cmbDB001755.Properties.Items.Add("16", "16", -1)
        cmbDB001755.Properties.Items.Add("17", "17", -1)
        ' This is the eighteenth item, and "18" is the highest code in the list.
        cmbDB001755.Properties.Items.Add("18", "18", -1)

        cmbDB001753.Properties.Items.Clear()
        cmbDB001753.Properties.Items.Add("", "0", -1)
        cmbDB001753.Properties.Items.Add("1", "1", -1)
        cmbDB001753.Properties.Items.Add("2", "2", -1)
        cmbDB001753.Properties.Items.Add("3", "3", -1)
        cmbDB001753.Properties.Items.Add("4", "4", -1)
        cmbDB001753.Properties.Items.Add("5", "5", -1)
        cmbDB001753.Properties.Items.Add("6", "6", -1)
        cmbDB001753.Properties.Items.Add("7", "7", -1)
        cmbDB001753.Properties.Items.Add("8", "8", -1)
        cmbDB001753.Properties.Items.Add("9", "9", -1)
        cmbDB001753.Properties.Items.Add("10", "10", -1)
        cmbDB001753.Properties.Items.Add("11", "11", -1)
        cmbDB001753.Properties.Items.Add("12", "12", -1)
        cmbDB001753.Properties.Items.Add("14", "14", -1)
        cmbDB001753.Properties.Items.Add("15", "15", -1)
        cmbDB001753.Properties.Items.Add("16", "16", -1)
        cmbDB001753.Properties.Items.Add("17", "17", -1)
        cmbDB001753.Properties.Items.Add("18", "18", -1)


        ' This is the third copy of the same eighteen-item list, in the same order.
        cmbDB001751.Properties.Items.Clear()
        cmbDB001751.Properties.Items.Add("", "0", -1)
        cmbDB001751.Properties.Items.Add("1", "1", -1)
        cmbDB001751.Properties.Items.Add("2", "2", -1)
        cmbDB001751.Properties.Items.Add("3", "3", -1)
        cmbDB001751.Properties.Items.Add("4", "4", -1)
        cmbDB001751.Properties.Items.Add("5", "5", -1)
        cmbDB001751.Properties.Items.Add("6", "6", -1)
        cmbDB001751.Properties.Items.Add("7", "7", -1)
        cmbDB001751.Properties.Items.Add("8", "8", -1)
        cmbDB001751.Properties.Items.Add("9", "9", -1)
        cmbDB001751.Properties.Items.Add("10", "10", -1)
        cmbDB001751.Properties.Items.Add("11", "11", -1)
        cmbDB001751.Properties.Items.Add("12", "12", -1)
        cmbDB001751.Properties.Items.Add("14", "14", -1)
        cmbDB001751.Properties.Items.Add("15", "15", -1)
        cmbDB001751.Properties.Items.Add("16", "16", -1)
        cmbDB001751.Properties.Items.Add("17", "17", -1)
        cmbDB001751.Properties.Items.Add("18", "18", -1)


        ' Besides the blank entry, the only value offered is "3". cmbDB001703 is built the same
        ' way.
        cmbDB001710.Properties.Items.Clear()
        cmbDB001710.Properties.Items.Add("", "0", -1)
        cmbDB001710.Properties.Items.Add("3", "3", -1)


        ' Same values as cmbDB001702, written out separately.
        cmbDB001709.Properties.Items.Clear()
        ' There are sixteen items: the blank ("0") and fifteen codes from "7" to "97" in rising
        ' order, with wide gaps between them.
        cmbDB001709.Properties.Items.Add("", "0", -1)
        cmbDB001709.Properties.Items.Add("7", "7", -1)
        cmbDB001709.Properties.Items.Add("10", "10", -1)
        cmbDB001709.Properties.Items.Add("12", "12", -1)
        cmbDB001709.Properties.Items.Add("13", "13", -1)
        cmbDB001709.Properties.Items.Add("15", "15", -1)
        cmbDB001709.Properties.Items.Add("30", "30", -1)
        cmbDB001709.Properties.Items.Add("33", "33", -1)
        cmbDB001709.Properties.Items.Add("40", "40", -1)
        cmbDB001709.Properties.Items.Add("46", "46", -1)
        cmbDB001709.Properties.Items.Add("48", "48", -1)
        cmbDB001709.Properties.Items.Add("55", "55", -1)
        cmbDB001709.Properties.Items.Add("57", "57", -1)
        cmbDB001709.Properties.Items.Add("95", "95", -1)
        cmbDB001709.Properties.Items.Add("96", "96", -1)
        ' "95" to "97" close the list after "57", and no codes between "57" and "95" are offered.
        cmbDB001709.Properties.Items.Add("97", "97", -1)


        ' There are two items, as in cmbDB001710: blank ("0") and "3".
        cmbDB001703.Properties.Items.Clear()
        cmbDB001703.Properties.Items.Add("", "0", -1)
        cmbDB001703.Properties.Items.Add("3", "3", -1)


        ' There are sixteen items, with the same values in the same order as cmbDB001709.
        cmbDB001702.Properties.Items.Clear()
        cmbDB001702.Properties.Items.Add("", "0", -1)
        cmbDB001702.Properties.Items.Add("7", "7", -1)
        cmbDB001702.Properties.Items.Add("10", "10", -1)
        cmbDB001702.Properties.Items.Add("12", "12", -1)
        cmbDB001702.Properties.Items.Add("13", "13", -1)
        cmbDB001702.Properties.Items.Add("15", "15", -1)
        cmbDB001702.Properties.Items.Add("30", "30", -1)
        cmbDB001702.Properties.Items.Add("33", "33", -1)
        cmbDB001702.Properties.Items.Add("40", "40", -1)
        cmbDB001702.Properties.Items.Add("46", "46", -1)
        cmbDB001702.Properties.Items.Add("48", "48", -1)
        cmbDB001702.Properties.Items.Add("55", "55", -1)
        cmbDB001702.Properties.Items.Add("57", "57", -1)
        cmbDB001702.Properties.Items.Add("95", "95", -1)
        cmbDB001702.Properties.Items.Add("96", "96", -1)
        cmbDB001702.Properties.Items.Add("97", "97", -1)


        ' This combo and the three below it each offer blank ("0"), "1" and "2".
        cmbDB001718.Properties.Items.Clear()
        cmbDB001718.Properties.Items.Add("", "0", -1)
        cmbDB001718.Properties.Items.Add("1", "1", -1)
        ' There are three items: blank ("0"), "1" and "2".
        cmbDB001718.Properties.Items.Add("2", "2", -1)

        cmbDB001724.Properties.Items.Clear()
        cmbDB001724.Properties.Items.Add("", "0", -1)
        cmbDB001724.Properties.Items.Add("1", "1", -1)
        cmbDB001724.Properties.Items.Add("2", "2", -1)


        cmbDB001731.Properties.Items.Clear()
        cmbDB001731.Properties.Items.Add("", "0", -1)
        cmbDB001731.Properties.Items.Add("1", "1", -1)
        cmbDB001731.Properties.Items.Add("2", "2", -1)


        cmbDB001737.Properties.Items.Clear()
        cmbDB001737.Properties.Items.Add("", "0", -1)
        cmbDB001737.Properties.Items.Add("1", "1", -1)
        cmbDB001737.Properties.Items.Add("2", "2", -1)


        ' Items appear in the order they are added, and nothing sorts them, so 1E shows before 1B
        ' and M1 comes last.
        cmbDC001051.Properties.Items.Clear()
        ' This combo stores "" for its blank entry, not "0" like the DB combos just above, so an
        ' unset value here reads back as an empty string.
        cmbDC001051.Properties.Items.Add("", "", -1)
        cmbDC001051.Properties.Items.Add("1A", "1A", -1)
        cmbDC001051.Properties.Items.Add("1E", "1E", -1)
        cmbDC001051.Properties.Items.Add("1B", "1B", -1)
        cmbDC001051.Properties.Items.Add("1C", "1C", -1)
        cmbDC001051.Properties.Items.Add("1D", "1D", -1)
        ' Codes such as "02" keep their leading zero because the value is a string. "02" and "2"
        ' would be different values, and only "02" is offered.
        cmbDC001051.Properties.Items.Add("02", "02", -1)
        cmbDC001051.Properties.Items.Add("03", "03", -1)
        cmbDC001051.Properties.Items.Add("04", "04", -1)
        cmbDC001051.Properties.Items.Add("05", "05", -1)
        cmbDC001051.Properties.Items.Add("06", "06", -1)
        cmbDC001051.Properties.Items.Add("07", "07", -1)
        cmbDC001051.Properties.Items.Add("09", "09", -1)
        cmbDC001051.Properties.Items.Add("11", "11", -1)
        cmbDC001051.Properties.Items.Add("14", "14", -1)
        cmbDC001051.Properties.Items.Add("17", "17", -1)
        cmbDC001051.Properties.Items.Add("18", "18", -1)
        cmbDC001051.Properties.Items.Add("19", "19", -1)
        cmbDC001051.Properties.Items.Add("20", "20", -1)
        ' "M1" closes the list after the two-digit numbers. With the blank, the combo holds 20
        ' items.
        cmbDC001051.Properties.Items.Add("M1", "M1", -1)


        ' cmbDC001063 and cmbDC001064 get the same eight items, the blank plus "D1" to "D7", and
        ' each list is written out separately.
        cmbDC001063.Properties.Items.Clear()
        cmbDC001063.Properties.Items.Add("", "", -1)
        cmbDC001063.Properties.Items.Add("D1", "D1", -1)
        cmbDC001063.Properties.Items.Add("D2", "D2", -1)
        cmbDC001063.Properties.Items.Add("D3", "D3", -1)
        cmbDC001063.Properties.Items.Add("D4", "D4", -1)
        cmbDC001063.Properties.Items.Add("D5", "D5", -1)
        cmbDC001063.Properties.Items.Add("D6", "D6", -1)
        cmbDC001063.Properties.Items.Add("D7", "D7", -1)


        cmbDC001064.Properties.Items.Clear()
        cmbDC001064.Properties.Items.Add("", "", -1)
        cmbDC001064.Properties.Items.Add("D1", "D1", -1)
        cmbDC001064.Properties.Items.Add("D2", "D2", -1)
        cmbDC001064.Properties.Items.Add("D3", "D3", -1)
        cmbDC001064.Properties.Items.Add("D4", "D4", -1)
        cmbDC001064.Properties.Items.Add("D5", "D5", -1)
        cmbDC001064.Properties.Items.Add("D6", "D6", -1)
        cmbDC001064.Properties.Items.Add("D7", "D7", -1)

        ' There are just two items: the blank and "M1", which is also the last code of
        ' cmbDC001051.
        cmbDC001074.Properties.Items.Clear()
        cmbDC001074.Properties.Items.Add("", "", -1)
        cmbDC001074.Properties.Items.Add("M1", "M1", -1)

        ' There are fourteen items: the blank and thirteen letters starting at "B". There is no
        ' "A", and letters such as "I" and "O" are not offered either.
        cmbDC001091.Properties.Items.Clear()
        cmbDC001091.Properties.Items.Add("", "", -1)
        cmbDC001091.Properties.Items.Add("B", "B", -1)
        cmbDC001091.Properties.Items.Add("C", "C", -1)
        cmbDC001091.Properties.Items.Add("D", "D", -1)
        cmbDC001091.Properties.Items.Add("E", "E", -1)
        cmbDC001091.Properties.Items.Add("F", "F", -1)
        cmbDC001091.Properties.Items.Add("G", "G", -1)
        cmbDC001091.Properties.Items.Add("H", "H", -1)
        cmbDC001091.Properties.Items.Add("L", "L", -1)
        cmbDC001091.Properties.Items.Add("M", "M", -1)
        cmbDC001091.Properties.Items.Add("N", "N", -1)
        cmbDC001091.Properties.Items.Add("P", "P", -1)
        cmbDC001091.Properties.Items.Add("Q", "Q", -1)
        cmbDC001091.Properties.Items.Add("Z", "Z", -1)


        ' The year choices are a fixed list, so a new year needs its own Add here and in the other
        ' year combos below. cmbLB001204 and cmbLB001104 start one year earlier than the other
        ' three.
        cmbLB001204.Properties.Items.Clear()
        ' These year lists store "0" for the blank and each year as a four-digit string.
        ' cmbLB001204 and cmbLB001104 hold five years each, and the other three hold four.
        cmbLB001204.Properties.Items.Add("", "0", -1)
        cmbLB001204.Properties.Items.Add("2022", "2022", -1)
        cmbLB001204.Properties.Items.Add("2023", "2023", -1)
        cmbLB001204.Properties.Items.Add("2024", "2024", -1)
        cmbLB001204.Properties.Items.Add("2025", "2025", -1)
        ' This is the last and highest year. The list is in rising order only because the Adds are
        ' written that way.
        cmbLB001204.Properties.Items.Add("2026", "2026", -1)


        ' This list holds the same five years as cmbLB001204, in the same rising order.
        cmbLB001104.Properties.Items.Clear()
        cmbLB001104.Properties.Items.Add("", "0", -1)
        cmbLB001104.Properties.Items.Add("2022", "2022", -1)
        cmbLB001104.Properties.Items.Add("2023", "2023", -1)
        cmbLB001104.Properties.Items.Add("2024", "2024", -1)
        cmbLB001104.Properties.Items.Add("2025", "2025", -1)
        cmbLB001104.Properties.Items.Add("2026", "2026", -1)


        ' This list and the two after it start one year later than the two above.
        cmbLB001004.Properties.Items.Clear()
        cmbLB001004.Properties.Items.Add("", "0", -1)
        cmbLB001004.Properties.Items.Add("2023", "2023", -1)
        cmbLB001004.Properties.Items.Add("2024", "2024", -1)
        cmbLB001004.Properties.Items.Add("2025", "2025", -1)
        ' There are five items: the blank and four years.
        cmbLB001004.Properties.Items.Add("2026", "2026", -1)

        cmbLB001304.Properties.Items.Clear()
        cmbLB001304.Properties.Items.Add("", "0", -1)
        cmbLB001304.Properties.Items.Add("2023", "2023", -1)
        cmbLB001304.Properties.Items.Add("2024", "2024", -1)
        cmbLB001304.Properties.Items.Add("2025", "2025", -1)
        cmbLB001304.Properties.Items.Add("2026", "2026", -1)

        cmbLB001404.Properties.Items.Clear()
        cmbLB001404.Properties.Items.Add("", "0", -1)
        cmbLB001404.Properties.Items.Add("2023", "2023", -1)
        cmbLB001404.Properties.Items.Add("2024", "2024", -1)
        cmbLB001404.Properties.Items.Add("2025", "2025", -1)
        cmbLB001404.Properties.Items.Add("2026", "2026", -1)


        ' The display shows the code and its reason, while the stored value is the letter alone.
        cmbDB001051.Properties.Items.Clear()
        ' There are seven items: the blank, stored as "", and the letters "A" to "F".
        cmbDB001051.Properties.Items.Add("", "", -1)
        cmbDB001051.Properties.Items.Add("A - cessazione del rapporto di lavoro", "A", -1)
        cmbDB001051.Properties.Items.Add("B - aspettativa senza retribuzione", "B", -1)
        cmbDB001051.Properties.Items.Add("C - decesso", "C", -1)
        cmbDB001051.Properties.Items.Add("D - retribuzione insufficiente", "D", -1)
        cmbDB001051.Properties.Items.Add("E - rimborso non effettuato in tutto o in parte per incapienza del monte ritenute", "E", -1)
        cmbDB001051.Properties.Items.Add("F - passaggio di dipendenti senza interruzione del rapporto di lavoro", "F", -1)


        ' i only selects which combo the current pass fills, and its value is never added to a
        ' list.
        Dim i As Integer
        ' Starts on the first target so the variable is never Nothing, even before the Select
        ' assigns it.
        Dim cmbGENNAIO As DevExpress.XtraScheduler.UI.ResourcesComboBoxControl = cmbDB001341
        ' The same deduction-code list goes into six combos. The loop bound and the Case list must
        ' change together: a number with no matching Case would leave cmbGENNAIO on the previous
        ' combo and refill that one again.
        For i = 1 To 6
            ' Worked case: on the third pass i is 3, cmbGENNAIO becomes cmbDB001345, and the Clear
            ' and Adds below act on that combo alone.
            Select Case i
                Case 1 : cmbGENNAIO = cmbDB001341
                Case 2 : cmbGENNAIO = cmbDB001343
                Case 3 : cmbGENNAIO = cmbDB001345
                Case 4 : cmbGENNAIO = cmbDB001347
                Case 5 : cmbGENNAIO = cmbDB001349
                Case 6 : cmbGENNAIO = cmbDB001351
            End Select
            ' Clearing inside the loop empties each of the six combos just before its own list is
            ' added, so each gets one copy of the list even though the Add lines are shared.
            cmbGENNAIO.Properties.Items.Clear()
            ' The blank entry stores "0" for each of the six combos.
            cmbGENNAIO.Properties.Items.Add("", "0", -1)
            ' Each stored value is the number at the start of the text. Numbers missing from the
            ' sequence cannot be selected.
            cmbGENNAIO.Properties.Items.Add("1 Spese sanitarie", "1", -1)
            ' Unlike cmbDC001051, this list is added in rising numeric order, so the display order
            ' and the code order agree.
            cmbGENNAIO.Properties.Items.Add("2 Spese sanitarie per familiari non a carico", "2", -1)
            cmbGENNAIO.Properties.Items.Add("3 Spese sanitarie per persona con disabilità di promozione sociale", "3", -1)
            cmbGENNAIO.Properties.Items.Add("4 Spese per veicoli per persona con disabilità", "4", -1)
            cmbGENNAIO.Properties.Items.Add("5 Spese per l'acquisto di cani guida", "5", -1)
            cmbGENNAIO.Properties.Items.Add("6 Totale spese sanitarie per le quali è stata richiesta la rateizzazione nella precedente dichiarazione", "6", -1)
            cmbGENNAIO.Properties.Items.Add("7 Interessi per mutui ipotecari per acquisto abitazione principale", "7", -1)
            cmbGENNAIO.Properties.Items.Add("8 Interessi per mutui ipotecari per acquisto altri immobili", "8", -1)
            cmbGENNAIO.Properties.Items.Add("9 Interessi per mutui contratti nel 1997 per recupero edilizio", "9", -1)
            cmbGENNAIO.Properties.Items.Add("10 Interessi per mutui ipotecari per costruzione abitazione principale", "10", -1)
            cmbGENNAIO.Properties.Items.Add("11 Interessi per prestiti o mutui agrari", "11", -1)
            cmbGENNAIO.Properties.Items.Add("12 Spese per istruzione ... (vedi istruzioni)", "12", -1)
            ' "12" and "13" have the same text, so on screen only the leading number tells them
            ' apart, and that number is the stored value.
            cmbGENNAIO.Properties.Items.Add("13 Spese per istruzione ... (vedi istruzioni)", "13", -1)
            cmbGENNAIO.Properties.Items.Add("14 Spese funebri", "14", -1)
            cmbGENNAIO.Properties.Items.Add("15 Spese per addetti all'assistenza personale", "15", -1)
            cmbGENNAIO.Properties.Items.Add("16 Spese per attività sportive per ragazzi (palestre, piscine ed altre strutture sportive)", "16", -1)
            cmbGENNAIO.Properties.Items.Add("17 Spese per intermediazione immobiliare", "17", -1)
            cmbGENNAIO.Properties.Items.Add("18 Spese per canoni di locazione sostenute da studenti universitari fuori sede", "18", -1)
            cmbGENNAIO.Properties.Items.Add("20 Erogazioni liberali a favore delle popolazioni colpite da calamità pubbliche o eventi straordinari", "20", -1)
            cmbGENNAIO.Properties.Items.Add("21 Erogazioni liberali alle società ed associazioni sportive dilettantistiche", "21", -1)
            cmbGENNAIO.Properties.Items.Add("22 Contributi associativi alle società di mutuo soccorso", "22", -1)
            cmbGENNAIO.Properties.Items.Add("24 Erogazioni liberali a favore della società di cultura Biennale di Venezia", "24", -1)
            cmbGENNAIO.Properties.Items.Add("25 Spese relative a beni soggetti a regime vincolistico", "25", -1)
            cmbGENNAIO.Properties.Items.Add("26 Erogazioni liberali per attività culturali ed artistiche", "26", -1)
            cmbGENNAIO.Properties.Items.Add("27 Erogazioni liberali a favore di enti operanti nello spettacolo", "27", -1)
            cmbGENNAIO.Properties.Items.Add("28 Erogazioni liberali a favore di fondazioni operanti nel settore musicale", "28", -1)
            cmbGENNAIO.Properties.Items.Add("29 Spese veterinarie", "29", -1)
            cmbGENNAIO.Properties.Items.Add("30 Spese sostenute per servizi di interpretariato dai soggetti riconosciuti sordomuti", "30", -1)
            cmbGENNAIO.Properties.Items.Add("31 Erogazioni liberali a favore degli istituti scolastici di ogni ordine e grado", "31", -1)
            cmbGENNAIO.Properties.Items.Add("32 Spese relative ai contributi versati per il riscatto degli anni di laurea dei familiari a carico", "32", -1)
            cmbGENNAIO.Properties.Items.Add("33 Spese per asili nido", "33", -1)
            cmbGENNAIO.Properties.Items.Add("35 Erogazioni liberali al fondo per l'ammortamento di titoli di Stato", "35", -1)
            ' The texts for "36" and "51" begin alike. The later one ends with an extra condition,
            ' and only the stored number shows which of them was chosen.
            cmbGENNAIO.Properties.Items.Add("36 Premi per assicurazioni sulla vita e contro gli infortuni", "36", -1)
            cmbGENNAIO.Properties.Items.Add("38 Premi relativi alle assicurazioni finalizzata alla tutela delle persone con disabilità grava", "38", -1)
            cmbGENNAIO.Properties.Items.Add("39 Premi per assicurazioni per rischio di non autosufficienza", "39", -1)
            cmbGENNAIO.Properties.Items.Add("40 Spese sostenute per l'acquisto degli abbonamenti ai servizi di trasporto pubblico locale, regionale e interregionale", "40", -1)
            ' "43" and "81" have identical text but store different values, so a lookup by
            ' description cannot tell them apart, while a lookup by value can.
            cmbGENNAIO.Properties.Items.Add("43 Premi relativi alle assicurazioni aventi per oggetto il rischio di eventi calamitosi", "43", -1)
            cmbGENNAIO.Properties.Items.Add("44 Spese mediche sostenute in favore dei minori o di maggiorenni con Disturbo Specifico dell'Apprendimento (DSA)", "44", -1)
            cmbGENNAIO.Properties.Items.Add("45 Spese di iscrizione annuale e abbonamento di ragazzi a conservatori di musica, altra formazione artistica, musicale...", "45", -1)
            ' Like "12" and "13", "46" and "48" share one shortened text, and the leading number
            ' is the only visible difference.
            cmbGENNAIO.Properties.Items.Add("46 Interessi per mutui ipotecari ... (vedi istruzioni)", "46", -1)
            cmbGENNAIO.Properties.Items.Add("47 Interessi per prestiti o mutui agrari stipulati da 1 gennaio 2022", "47", -1)
            cmbGENNAIO.Properties.Items.Add("48 Interessi per mutui ipotecari ... (vedi istruzioni)", "48", -1)
            cmbGENNAIO.Properties.Items.Add("51 Premi per assicurazioni sulla vita e contro gli infortuni in dipendenza di contratti dal 1 gennaio 2025", "51", -1)
            cmbGENNAIO.Properties.Items.Add("52 Premi relativi alle assicurazioni finalizzate alla tutela delle persone con disabilità grave in dipendenza di contratti dal 1 gennaio 2025", "52", -1)
            cmbGENNAIO.Properties.Items.Add("53 Premi per assicurazioni per rischio di non autosufficienza in dipendenza di contratti dal 1 gennaio 2025", "53", -1)
            cmbGENNAIO.Properties.Items.Add("54 Premi relativi alle assicurazioni aventi per oggetto in rischio di eventi calamitosi in dipendenza di contratti dal 1° gennaio 2025", "54", -1)
            cmbGENNAIO.Properties.Items.Add("55 Interessi per mutui ipotecari per costruzione abitazione principale in dipendenza di contratti dal 1° gennaio 2025", "55", -1)
            cmbGENNAIO.Properties.Items.Add("56 Interessi per prestiti o mutui agrari in dipendenza di contratti dal 1° gennaio 2025", "56", -1)
            cmbGENNAIO.Properties.Items.Add("57 Interessi per mutui ipotecari per acquisto abitazione principale in dipendenza di contratti dal 1° gennaio 2025", "57", -1)
            cmbGENNAIO.Properties.Items.Add("61 Erogazioni liberali a favore delle ONLU", "61", -1)
            cmbGENNAIO.Properties.Items.Add("62 Erogazioni liberali a favore dei partiti politici", "62", -1)
            cmbGENNAIO.Properties.Items.Add("71 Erogazioni liberali in denaro o in natura a favore delle ONLUS, APS e ETS", "71", -1)
            cmbGENNAIO.Properties.Items.Add("76 Erogazioni liberali in denaro o in natura a favore delle organizzazioni di volontariato (OV) e ETS", "76", -1)
            cmbGENNAIO.Properties.Items.Add("81 Premi relativi alle assicurazioni aventi per oggetto il rischio di eventi calamitosi", "81", -1)
            cmbGENNAIO.Properties.Items.Add("94 Altri oneri detraibili", "94", -1)
            cmbGENNAIO.Properties.Items.Add("98 Altri oneri detraibili inclusi nel riordino previsto dall'articolo 16-ter del Tuir", "98", -1)
            ' This is the last of 57 codes. With the blank, each of the six combos ends up with 58
            ' items.
            cmbGENNAIO.Properties.Items.Add("99 Altri oneri detraibili non inclusi nel riordino previsto dall'articolo 16-ter del Tuir", "99", -1)
        Next

        ' k counts only the second loop, and i is not reused for it.
        Dim k As Integer


        ' Only "1" and "3" are offered, plus the blank entry, which stores "0".
        cmbDB001411.Properties.Items.Clear()
        ' There are three items. "2" is not offered, so "3" follows "1" directly.
        cmbDB001411.Properties.Items.Add("", "0", -1)
        cmbDB001411.Properties.Items.Add("1", "1", -1)
        cmbDB001411.Properties.Items.Add("3", "3", -1)

        ' cmbGENNAIO is reused here for three other combos, which get a different list. The Case
        ' list covers exactly 1 to 3.
        For k = 1 To 3
            ' Until the first Case here reassigns it, cmbGENNAIO still refers to cmbDB001351 from
            ' the previous loop.
            Select Case k
                Case 1 : cmbGENNAIO = cmbDB001432
                Case 2 : cmbGENNAIO = cmbDB001434
                Case 3 : cmbGENNAIO = cmbDB001436
            End Select
            ' As in the first loop, the Clear runs once per combo, right before that combo's own
            ' list is added.
            cmbGENNAIO.Properties.Items.Clear()
            ' As above, the blank entry stores "0", and the number at the start of each text is
            ' the stored value.
            cmbGENNAIO.Properties.Items.Add("", "0", -1)
            ' The texts here are long sentences. Only the leading number is stored, so their
            ' length does not affect the saved value.
            cmbGENNAIO.Properties.Items.Add("1 Contributi previdenziali e assistenziali versati in ottemperanza a disposizioni di legge, nonché i contributi volontari versati alla gestione della forma pensionistica obbligatoria di appartenenza", "1", -1)
            cmbGENNAIO.Properties.Items.Add("2 Assegni periodici corrisposti al coniuge", "2", -1)
            cmbGENNAIO.Properties.Items.Add("3 Contributi per gli addetti domestici e familiari", "3", -1)
            cmbGENNAIO.Properties.Items.Add("4 Erogazioni liberali a favore di istituzioni religiose", "4", -1)
            cmbGENNAIO.Properties.Items.Add("5 Spese mediche e di assistenza specifica per persone con disabilità", "5", -1)
            cmbGENNAIO.Properties.Items.Add("6 Contributi versati ai fondi integrativi al Servizio sanitario nazionale", "6", -1)
            cmbGENNAIO.Properties.Items.Add("7 Contributi, donazioni e le oblazioni erogate alle organizzazioni non governative (ONG) riconosciute idonee, che operano nel campo della cooperazione con i Paesi in via di sviluppo", "7", -1)
            cmbGENNAIO.Properties.Items.Add("9 Erogazioni liberali in denaro a favore di enti universitari, di ricerca pubblica e di quelli vigilati nonché degli enti parco regionali e nazionali", "9", -1)
            cmbGENNAIO.Properties.Items.Add("10 Somme che in precedenti periodi d'imposta sono state assoggettate a tassazione, anche separata, e che nel 2019 sono state restituite al soggetto erogatore", "10", -1)
            ' These six entries all store the value "21". Only the value is kept, so once saved
            ' they cannot be told apart, and the choice between them changes only the text shown
            ' while editing.
            cmbGENNAIO.Properties.Items.Add("21 Assegni periodici corrisposti in forza di testamento o donazione modale e nella misura in cui risultano da provvedimenti dell'autorità giudiziaria, gli assegni alimentari corrisposti ai familiari indicati nell'art. 433 del c.c.", "21", -1)
            cmbGENNAIO.Properties.Items.Add("21 Canoni, livelli, censi e altri oneri gravanti sui redditi degli immobili che concorrono a formare il reddito complessivo, compresi i contributi ai consorzi obbligatori per legge o in dipendenza di provvedimenti della Pubblica Amministrazione", "21", -1)
            cmbGENNAIO.Properties.Items.Add("21 Indennità per perdita dell'avviamento corrisposte per disposizione di legge al conduttore in caso di cessazione della locazione di immobili urbani adibiti per usi diversi da quello di abitazione", "21", -1)
            cmbGENNAIO.Properties.Items.Add("21 Erogazioni liberali per oneri difensivi dei soggetti che fruiscono del patrocinio a spese dello Stato", "21", -1)
            cmbGENNAIO.Properties.Items.Add("21 Somme corrisposte ai dipendenti chiamati ad adempiere funzioni presso gli uffici elettorali in ottemperanza alla legge", "21", -1)
            ' This is the last Add. Each of the three combos ends with sixteen items: the blank,
            ' nine distinct codes and six entries that share "21".
            cmbGENNAIO.Properties.Items.Add("21 Il 50% delle spese sostenute dai genitori adottivi per l'espletamento della procedure di adozione di minori stranieri", "21", -1)
        Next

        ' The stored value is the leading number, or "0" for the blank entry.
        cmbDB001538.Properties.Items.Clear()
        ' There are ten items: the blank ("0") and nine codes. "7" and "10" are not offered.
        cmbDB001538.Properties.Items.Add("", "0", -1)
        cmbDB001538.Properties.Items.Add("1 Operazioni straordinarie con passaggio di dipendenti senza interruzione del rapporto di lavoro con estinzione del precedente sostituto", "1", -1)
        cmbDB001538.Properties.Items.Add("2 Successioni con prosecuzione dell'attività da parte dell'erede", "2", -1)
        cmbDB001538.Properties.Items.Add("3 Indennità erogate dall'INAIL", "3", -1)
        cmbDB001538.Properties.Items.Add("4 Indennità erogate dall'INPS", "4", -1)
        cmbDB001538.Properties.Items.Add("5 Redditi corrisposti da altri soggetti e comunicati dall'erogante al sostituto d'imposta (ad esempio, compensi in natura)", "5", -1)
        cmbDB001538.Properties.Items.Add("6 Redditi corrisposti da altri soggetti e dei quali il dipendente ha chiesto di tenere conto nelle operazioni di conguaglio", "6", -1)
        cmbDB001538.Properties.Items.Add("8 Compensi non aventi carattere fisso e continuativo conguagliati a seguito di comunicazione effettuata in base a quanto stabilito dal comma 2 articolo 29 del D.P.R. n. 600/1973", "8", -1)
        cmbDB001538.Properties.Items.Add("9 Operazioni straordinarie con passaggio di dipendenti senza interruzione del rapporto di lavoro senza estinzione del precedente sostituto", "9", -1)
        ' The last code is "11". After "9" the list goes straight to "11".
        cmbDB001538.Properties.Items.Add("11 Altro", "11", -1)

        ' The stored value is the single letter. The fund name and role are for display only.
        cmbDC001082.Properties.Items.Clear()
        ' There are twelve items: the blank, stored as "", and eleven letters.
        cmbDC001082.Properties.Items.Add("", "", -1)
        cmbDC001082.Properties.Items.Add("A ENPAB Biologo specialista ambulatoriale", "A", -1)
        cmbDC001082.Properties.Items.Add("B ENPAM Medico specialista ambulatoriale", "B", -1)
        cmbDC001082.Properties.Items.Add("C ENPAM Medico della Medicina dei Servizi a tempo indeterminato", "C", -1)
        cmbDC001082.Properties.Items.Add("D ENPAM Medico dell'Emergenza territoriale a tempo indeterminato", "D", -1)
        cmbDC001082.Properties.Items.Add("E ENPAM Medico della Continuità assistenziale a tempo indeterminato", "E", -1)
        cmbDC001082.Properties.Items.Add("F ENPAM Transitato alla dipendenza – gestione ambulatoriali", "F", -1)
        cmbDC001082.Properties.Items.Add("G ENPAM Transitato alla dipendenza – gestione medicina generale", "G", -1)
        cmbDC001082.Properties.Items.Add("H ENPAP Psicologo specialista ambulatoriale", "H", -1)
        cmbDC001082.Properties.Items.Add("I ENPAPI Infermieri iscritti alla Gestione Separata ENPAPI", "I", -1)
        cmbDC001082.Properties.Items.Add("L ENPAV Veterinario specialista ambulatoriale", "L", -1)
        ' The eleven letters run from "A" to "M", without "J" and "K".
        cmbDC001082.Properties.Items.Add("M INPGI Giornalista lavoro parasubordinato", "M", -1)


        ' The stored value is the code before the dash, which is one or two characters long. The
        ' long text is for display only.
        cmbAU001001.Properties.Items.Clear()
        ' The blank stores "". The codes mix single letters with a letter followed by another
        ' character, such as "L" and "L1", and these are separate stored values.
        cmbAU001001.Properties.Items.Add("", "", -1)
        cmbAU001001.Properties.Items.Add("A – prestazioni di lavoro autonomo rientranti nell'esercizio di arte o professione abituale;", "A", -1)
        cmbAU001001.Properties.Items.Add("B – utilizzazione economica, da parte dell'autore o dell'inventore, di opere dell'ingegno, di brevetti industriali e di processi, formule o informazioni relativi ad esperienze acquisite in campo industriale, commerciale o scientifico;", "B", -1)
        cmbAU001001.Properties.Items.Add("C – utili derivanti da contratti di associazione in partecipazione e da contratti di cointeressenza, quando l'apporto è costituito esclusivamente dalla prestazione di lavoro;", "C", -1)
        cmbAU001001.Properties.Items.Add("D – utili spettanti ai soci promotori ed ai soci fondatori delle società di capitali;", "D", -1)
        cmbAU001001.Properties.Items.Add("E – levata di protesti cambiari da parte dei segretari comunali;", "E", -1)
        cmbAU001001.Properties.Items.Add("F – indennità corrisposte ai giudici onorari di pace e ai vice procuratori onorari;", "F", -1)
        cmbAU001001.Properties.Items.Add("G – indennità corrisposte per la cessazione di attività sportiva professionale;", "G", -1)
        cmbAU001001.Properties.Items.Add("H – indennità corrisposte per la cessazione dei rapporti di agenzia delle persone fisiche e delle società di persone con esclusione delle somme maturate entro il 31 dicembre 2003, già imputate per competenza e tassate come reddito d'impresa;", "H", -1)
        cmbAU001001.Properties.Items.Add("I – indennità corrisposte per la cessazione da funzioni notarili;", "I", -1)
        cmbAU001001.Properties.Items.Add("J – compensi corrisposti ai raccoglitori occasionali di tartufi non identificati ai fini dell'imposta sul valore aggiunto, in relazione alla cessione di tartufi;", "J", -1)
        cmbAU001001.Properties.Items.Add("K – assegni di servizio civile di cui all'art.16 del D.lgs. n. 40 del 6 marzo 2019;", "K", -1)
        cmbAU001001.Properties.Items.Add("L – redditi derivanti dall'utilizzazione economica di opere dell'ingegno, di brevetti industriali e di processi, formule e informazioni relativi a esperienze acquisite in campo industriale, commerciale o scientifico, che sono percepiti dagli aventi causa a titolo gratuito (ad es. eredi e legatari dell'autore e inventore);", "L", -1)
        ' "L1" shares most of its text with "L". The stored values differ, so only the code shows
        ' which one was chosen.
        cmbAU001001.Properties.Items.Add("L1 – redditi derivanti dall'utilizzazione economica di opere dell'ingegno, di brevetti industriali e di processi, formule e informazioni relativi a esperienze acquisite in campo industriale, commerciale o scientifico, che sono percepiti da soggetti che abbiano acquistato a titolo oneroso i diritti alla loro utilizzazione;", "L1", -1)
        cmbAU001001.Properties.Items.Add("M – prestazioni di lavoro autonomo non esercitate abitualmente;", "M", -1)
        cmbAU001001.Properties.Items.Add("M1 – redditi derivanti dall'assunzione di obblighi di fare, di non fare o permettere;", "M1", -1)
        cmbAU001001.Properties.Items.Add("M2 – prestazioni di lavoro autonomo non esercitate abitualmente per le quali sussiste l'obbligo di iscrizione alla Gestione Separata ENPAPI;", "M2", -1)
        ' This label ends with a colon rather than a semicolon. It is display text only, so the
        ' stored "N" is unaffected.
        cmbAU001001.Properties.Items.Add("N – indennità di trasferta, rimborso forfetario di spese, premi e compensi erogati:", "N", -1)
        cmbAU001001.Properties.Items.Add("N2 – redditi derivanti da prestazioni sportive oggetto di contratto diverso da quello di lavoro subordinato o da quello di collaborazione coordinata e continuativa...", "N2", -1)
        cmbAU001001.Properties.Items.Add("N3 – redditi derivanti da prestazioni sportive oggetto di contratto diverso da quello di lavoro subordinato o da quello di collaborazione coordinata e continuativa che prevedono particolari soglie di esenzione...", "N3", -1)
        cmbAU001001.Properties.Items.Add("O – prestazioni di lavoro autonomo non esercitate abitualmente, per le quali non sussiste l'obbligo di iscrizione alla gestione separata (Circ. INPS n. 104/2001);", "O", -1)
        cmbAU001001.Properties.Items.Add("O1 – redditi derivanti dall'assunzione di obblighi di fare, di non fare o permettere, per le quali non sussiste l'obbligo di iscrizione alla gestione separata (Circ. INPS n. 104/2001);", "O1", -1)
        cmbAU001001.Properties.Items.Add("P – compensi corrisposti a soggetti non residenti;", "P", -1)
        cmbAU001001.Properties.Items.Add("Q – provvigioni corrisposte ad agente o rappresentante di commercio monomandatario;", "Q", -1)
        cmbAU001001.Properties.Items.Add("R – provvigioni corrisposte ad agente o rappresentante di commercio plurimandatario;", "R", -1)
        cmbAU001001.Properties.Items.Add("S – provvigioni corrisposte a commissionario;", "S", -1)
        cmbAU001001.Properties.Items.Add("T – provvigioni corrisposte a mediatore;", "T", -1)
        cmbAU001001.Properties.Items.Add("U – provvigioni corrisposte a procacciatore di affari;", "U", -1)
        cmbAU001001.Properties.Items.Add("V – provvigioni corrisposte a incaricato per le vendite a domicilio;", "V", -1)
        cmbAU001001.Properties.Items.Add("V1 – redditi derivanti da attività commerciali non esercitate abitualmente (ad esempio, provvigioni corrisposte per prestazioni occasionali ad agente o rappresentante di commercio, mediatore, procacciatore d'affari o incaricato per le vendite a domicilio);", "V1", -1)
        ' V2's text uses "-" after the code, while its neighbours use "–". Any code that splits a
        ' description at the dash has to handle both characters. The stored value is unaffected.
        cmbAU001001.Properties.Items.Add("V2 - redditi derivanti dalle prestazioni non esercitate abitualmente rese dagli incaricati alla vendita diretta a domicilio;", "V2", -1)
        cmbAU001001.Properties.Items.Add("W – corrispettivi erogati nel 2025 per prestazioni relative a contratti d'appalto;", "W", -1)
        ' The last code is stored exactly as the two characters written in the second argument.
        cmbAU001001.Properties.Items.Add("ZO – titolo diverso dai precedenti.", "ZO", -1)


        cmbAU001006.Properties.Items.Clear()
        ' Unlike the other combos, this one has no blank entry. "0" is the first choice, so an
        ' empty value cannot be picked from the list.
        cmbAU001006.Properties.Items.Add("0 - Redditi soggetti a ritenuta", "0", -1)
        ' Several texts end with "...", so the label is cut short. The stored value is the leading
        ' number only.
        cmbAU001006.Properties.Items.Add("2 - somme che non hanno concorso a formare il reddito imponibile (90% dell'ammontare erogato), relativo ai compensi percepiti dai docenti e dai ricercatori in base a quanto stabilito dal ...", "2", -1)
        cmbAU001006.Properties.Items.Add("4 - somme corrisposte che non hanno concorso a formare il reddito imponibile (50% dell'ammontare erogato), relative ai compensi percepiti dai lavoratori impatriati rientrati in Italia dall'estero ...", "4", -1)
        cmbAU001006.Properties.Items.Add("6 - somme corrisposte che non hanno concorso a formare il reddito imponibile (70% dell'ammontare erogato), relative ai compensi percepiti dai lavoratori impatriati, in base a quanto stabilito ...", "6", -1)
        cmbAU001006.Properties.Items.Add("8 - somme corrisposte che non hanno concorso a formare il reddito imponibile (90% dell'ammontare erogato), relative ai compensi percepiti dai lavoratori impatriati, in base a quanto stabilito ...", "8", -1)
        cmbAU001006.Properties.Items.Add("9 - somme corrisposte che non hanno concorso a formare il reddito imponibile (50% dell'ammontare erogato), relative ai compensi percepiti dai lavoratori impatriati che hanno trasferito la residenza ...", "9", -1)
        cmbAU001006.Properties.Items.Add("13 - somme che non hanno concorso a formare il reddito imponibile (50% dell'ammontare erogato), relative ai compensi percepiti dai lavoratori impatriati rientrati prima del 30 aprile 2019 che hanno ...", "13", -1)
        cmbAU001006.Properties.Items.Add("14 - somme che non hanno concorso a formare il reddito imponibile (90% dell'ammontare erogato), relative ai compensi percepiti dai lavoratori impatriati rientrati prima del 30 aprile 2019 che hanno ...", "14", -1)
        cmbAU001006.Properties.Items.Add("15 - somme che non hanno concorso a formare il reddito imponibile (90% dell'ammontare erogato), relative ai compensi percepiti dai lavoratori impatriati rientrati prima del 30 aprile 2020 che hanno ...", "15", -1)
        cmbAU001006.Properties.Items.Add("16 - somme che non hanno concorso a formare il reddito complessivo (50% dell'ammontare erogato), relative ai compensi percepiti dai lavoratori impatriati che hanno trasferito la residenza in Italia a decorrere dal periodo d'imposta 2025, ...", "16", -1)
        cmbAU001006.Properties.Items.Add("17 - somme che non hanno concorso a formare il reddito complessivo (60% dell'ammontare erogato), relative ai compensi percepiti dai lavoratori impatriati che hanno trasferito la residenza in Italia a decorrere dal periodo d'imposta 2025, ...", "17", -1)
        cmbAU001006.Properties.Items.Add("20 - nel caso di redditi esentati in tutto o in parte da imposizione in Italia in quanto il percipiente risiede in uno Stato estero con cui è in vigore una convenzione per evitare le doppie imposizioni in materia di imposte dirette;", "20", -1)
        cmbAU001006.Properties.Items.Add("21 - erogazione di altri redditi non soggetti a ritenuta", "21", -1)
        cmbAU001006.Properties.Items.Add("22 - erogazione di redditi esenti ovvero di somme che non costituiscono reddito", "22", -1)
        cmbAU001006.Properties.Items.Add("23 - Assegni di servizio civile universale di cui all'art. 16 del D.lgs. n. 40 del 2017 per i quali la norma ha previsto la loro esenzione", "23", -1)
        cmbAU001006.Properties.Items.Add("24 - somme erogate ai medici di medicina generale, ai medici di continuità assistenziale con rapporto di lavoro a tempo determinato e pediatri di libera scelta in regime forfetario di cui all'articolo ...", "24", -1)
        cmbAU001006.Properties.Items.Add("25 - indennità non assoggettate a ritenuta d'acconto corrisposte ai soggetti in regime forfetario ...", "25", -1)
        ' There are eighteen items and no blank: "0" plus seventeen further codes.
        cmbAU001006.Properties.Items.Add("26 - indennità non assoggettate a ritenuta d'acconto corrisposte ai soggetti in regime fiscale di vantaggio ...", "26", -1)


        ' Also shown in insertion order rather than by code, so 13 appears before 09 and 07.
        cmbAU001031.Properties.Items.Clear()
        cmbAU001031.Properties.Items.Add("", "", -1)
        ' "13", "09" and "07" are strings, so "09" and "07" keep their leading zero when stored.
        cmbAU001031.Properties.Items.Add("13 - associati in partecipazione con apporto di solo lavoro (non possono essere attivati nuovi rapporti da01/01/2017)", "13", -1)
        cmbAU001031.Properties.Items.Add("09 - Rapporti di lavoro autonomo occasionale (art. 44 legge 326/2003 ...", "09", -1)
        cmbAU001031.Properties.Items.Add("07 - Venditore porta a porta (Reddito ai fini fiscali indicato nella certificazione lavoro autonomo, provvigioni e redditi diversi);", "07", -1)
        cmbAU001031.Properties.Items.Add("D1 - Sportivo dilettante senza copertura assicurativa quota IVS collegato a tipo rapporto D2;", "D1", -1)
        cmbAU001031.Properties.Items.Add("D2 - Sportivo dilettante senza copertura assicurativa quota prestazioni collegato a tipo rapporto D1;", "D2", -1)
        cmbAU001031.Properties.Items.Add("D3 - Sportivo dilettante con copertura assicurativa;", "D3", -1)
        cmbAU001031.Properties.Items.Add("D4 - Amministrativo gestionale ASD senza copertura assicurativa quota IVS collegato a tipo rapporto D5;", "D4", -1)
        cmbAU001031.Properties.Items.Add("D5 - Amministrativo gestionale ASD senza copertura assicurativa quota prestazioni collegato a tipo rapporto D4;", "D5", -1)
        cmbAU001031.Properties.Items.Add("D6 - Amministrativo gestionale ASD con copertura assicurativa;", "D6", -1)
        ' There are ten items: the blank and nine codes, "13", "09", "07" and "D1" to "D7".
        cmbAU001031.Properties.Items.Add("D7 - Sportivo dilettante impiegato pubblico.", "D7", -1)


        ' The descriptions are for display only, and the letter is what gets stored.
        cmbAU001033.Properties.Items.Clear()
        ' There are twelve items: the blank ("") and eleven letters from "N" to "Z".
        cmbAU001033.Properties.Items.Add("", "", -1)
        cmbAU001033.Properties.Items.Add("N - ENPAM Medico di assistenza primaria", "N", -1)
        cmbAU001033.Properties.Items.Add("O - ENPAM Pediatra di libera scelta", "O", -1)
        cmbAU001033.Properties.Items.Add("P - ENPAM Pediatra di libera scelta", "P", -1)
        cmbAU001033.Properties.Items.Add("Q - ENPAM Medico specialista esterno", "Q", -1)
        cmbAU001033.Properties.Items.Add("S - ENPAM Medico della continuità assistenziale a tempo determinato", "S", -1)
        cmbAU001033.Properties.Items.Add("T - ENPAM Medico fiscale INPS", "T", -1)
        cmbAU001033.Properties.Items.Add("U - ENPAM Medico operante presso struttura accreditata SSN ", "U", -1)
        cmbAU001033.Properties.Items.Add("V - ENPAPI Infermieri prestatori d'opera occasionali", "V", -1)
        cmbAU001033.Properties.Items.Add("W - INPS Gestione Separata INPS (Art. 2, comma 26, legge n. 335/95)", "W", -1)
        cmbAU001033.Properties.Items.Add("X - Gestione Separata INPS (Art. 2, comma 26, legge n. 335/95)", "X", -1)
        ' "Z" is the last code. There is no "R" or "Y" in the list.
        cmbAU001033.Properties.Items.Add("Z - INPS Gestione ex Enpals", "Z", -1)

        ' This variable is declared with the same control type as cmbGENNAIO and is used only by
        ' the loop below, to hold the combo being filled.
        Dim MycmbDB602001 As DevExpress.XtraScheduler.UI.ResourcesComboBoxControl
        ' This first assignment keeps the variable from being Nothing. The loop assigns the same
        ' combo again at j = 1.
        MycmbDB602001 = cmbDB602001
        ' j counts the eight passes. Besides choosing the combo, it decides whether G and P are
        ' added.
        Dim j As Integer
        ' Eight combos get the same short code list. For j = 1 (cmbDB602001) the list holds only
        ' the blank entry, F and D.
        For j = 1 To 8
            ' Worked case: at j = 5 the variable points to cmbDB606001, and because 5 > 1 that
            ' combo gets G and P as well.
            Select Case j
                Case 1 : MycmbDB602001 = cmbDB602001
                Case 2 : MycmbDB602001 = cmbDB603001
                Case 3 : MycmbDB602001 = cmbDB604001
                Case 4 : MycmbDB602001 = cmbDB605001
                Case 5 : MycmbDB602001 = cmbDB606001
                Case 6 : MycmbDB602001 = cmbDB607001
                Case 7 : MycmbDB602001 = cmbDB608001
                ' Case 8 is the last target, matching the loop's upper bound of 8.
                Case 8 : MycmbDB602001 = cmbDB609001
            End Select
            ' Each combo is cleared in its own pass, as in the earlier loops, so each of the eight
            ' gets exactly one copy of its list.
            MycmbDB602001.Properties.Items.Clear()
            MycmbDB602001.Properties.Items.Add("", "", -1)
            ' "F" sits at index 1 in all eight combos, right after the blank.
            MycmbDB602001.Properties.Items.Add("F", "F", -1)
            ' G and P are added between the shared entries so that, for j > 1, the order is blank,
            ' F, G, D, P. Moving these lines would change the order the user sees.
            If j > 1 Then MycmbDB602001.Properties.Items.Add("G", "G", -1)
            ' "D" is added on every pass, and only G and P depend on j. In total, cmbDB602001 gets
            ' 3 items and each of the other seven gets 5.
            MycmbDB602001.Properties.Items.Add("D", "D", -1)
            If j > 1 Then MycmbDB602001.Properties.Items.Add("P", "P", -1)
        Next
' Without this Exit Sub, a successful run would fall through into the handler below and call
' GestioneERRORE with Err.Number 0.
Exit Sub
' Control reaches this point only through On Error GoTo. While the handler is running, a new error
' is not caught by it and passes to the caller of RiempiCombo.
ErrDescription:
        ' The cursor is put back to the default before GestioneERRORE runs, whatever the cursor
        ' was set to when the error happened.
        Windows.Forms.Cursor.Current = Cursors.Default
        ' Resume Next continues with the statement after the one that failed, so one bad step,
        ' such as the country query, does not stop the remaining combos from being filled. Only a
        ' reply of "N" ends the method here, and every combo after the failing line then keeps
        ' whatever items it held before this call.
        If basGestioneErrore.GestioneERRORE(Err.Number, Err.Description, "RiempiCombo", True) <> "N" Then
            ' GestioneERRORE receives the error number, its text and "RiempiCombo" as the place
            ' name, and its reply is compared as a string. Worked case: if the country query fails
            ' and the reply is not "N", execution goes on at the While. The closed recordset fails
            ' the State test, the loop is skipped, and the later Close raises a second error that
            ' comes back here.
            Resume Next
        End If
    End Sub
End Class
