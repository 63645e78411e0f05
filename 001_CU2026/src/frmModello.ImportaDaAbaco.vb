' Imports one year of withholding-tax movements from the Abaco Enterprise database and turns them
' into rows for the H section of the model. An outer query groups the current company's 'R'
' movements by payee code and tax type. For each group, payee data is assembled from Anagrafiche,
' then AnaPerFis, then the tax code itself. Amounts are summed only from movements that have a
' matching 'G' record for the same invoice, and the result is checked and written into the Dato
' array and AU001 values before AggiungiRiga or SalvaH_Da_Abaco is called. ApriDBAbaco must open
' BaseAbaco before any query, and the connection is closed when the loop ends.
Imports System.Drawing.Drawing2D
Imports Microsoft.Win32
Imports System.ComponentModel
Imports DevExpress.XtraEditors.ViewInfo
Imports DevExpress.XtraEditors.Drawing
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base.ViewInfo
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraGrid.Views.BandedGrid.ViewInfo
Imports DevExpress.Utils
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraGrid.Printing
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraEditors
Imports DevExpress.Utils.Drawing

Partial Public Class frmModello
	Inherits DevExpress.XtraBars.Ribbon.RibbonForm


#Region "ROUTINES"

#Region "IMPORTAZIONE_DA_ABACO"

#Region "IMPORT_QUADRO_H"
	Private Sub ImportQuadroH_Da_Abaco()

		' Any runtime error jumps to Errore, where the answer from GestioneERRORE decides whether
		' the import resumes after the failing statement or stops.
		On Error GoTo Errore

		' The period bounds are string literals converted to Date by the current culture's rules;
		' together they cover the calendar year that AnnoOp also starts at.
		Dim aDataDal As Date = "01/01/2025"
		Dim aDataAl As Date = "31/12/2025"

		' Shows the target tab and repaints it before the long import disables the form.
		tabModello.SelectedPage = UiTabPageD
		Refresh()

		Dim rs As New ADODB.Recordset
		Dim rsAna As New ADODB.Recordset
		Dim rsAnaPF As New ADODB.Recordset
		Dim rsMovRA As New ADODB.Recordset

		' Only slots 1 to 21 are used: 1 tax code, 2 surname or company name, 3 first name, 4 sex,
		' 5 birth date, 6-7 birth comune and province, 11-13 and 14-16 two copies of residence
		' comune, province and comune code; the others stay blank here.
		Dim Anagrafica(21) As String

		Dim TipoTrib As String = ""
		Dim AnnoOp As String = "2025"

		' TipoServer is passed to DQ so date literals are written in the syntax of the Abaco
		' server type; the AbacoUI setting replaces the AbaAziendale one only when a program
		' folder is registered for AbacoUI.
		Dim TipoServer As String = GetSetting("AbaAziendale", "Costanti", "TipoServer", "ACCESS")
		If GetSetting("AbacoUI", "Costanti", "CartellaProgramma", "") <> "" Then
			TipoServer = GetSetting("AbacoUI", "Costanti", "TipoServer", "ACCESS")
		End If

		If ApriDBAbaco() = False Then
			MsgBox("Non è stato trovato l'archivio di Abaco Enterprise oppure non è più in linea.",
				   MsgBoxStyle.Exclamation, "Controllo archivio Abaco Enterprise")
			Exit Sub
		End If

		SplashScreenManagerAttesa.ShowWaitForm()
		SplashScreenManagerAttesa.SetWaitFormCaption("Importazione da Abaco")
		SplashScreenManagerAttesa.SetWaitFormDescription("Attendere prego...")

		' The form stays disabled until both the normal end and the error handler re-enable it.
		Me.Enabled = False

		' Returns one row per distinct CodiceAna and TipoTributo pair among the company's 'R'
		' movements in the period; single quotes are doubled so a code containing one still yields
		' valid SQL.
		rs.Open("SELECT CodiceAna, TipoTributo FROM MovRA " &
				"WHERE CODICEAZ='" & Replace(CodAnaAzienda & "", "'", "''") & "' " &
				"AND DataOperazione>=" & DQ(aDataDal, "MM/dd/yyyy", TipoServer) & " " &
				"and DataOperazione<=" & DQ(aDataAl, "MM/dd/yyyy", TipoServer) & " " &
				"And AzioneSuRitenuta='R' " &
				"GROUP BY CodiceAna, TipoTributo",
				BaseAbaco, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)

		' An empty result only shows a message: there is no Exit Sub, so the loop is skipped and
		' the closing steps below still run.
		If rs.EOF Then
			Me.Enabled = True
			If SplashScreenManagerAttesa.IsSplashFormVisible Then
				SplashScreenManagerAttesa.CloseWaitForm()
			End If
			MsgBox("Nessun dato da importare.", MsgBoxStyle.Information, "Importazione da Abaco Enterprise")
		End If

		Do While Not rs.EOF
			' Clears every slot so data from the previous payee cannot carry over into this one.
			For cont As Integer = 1 To 21
				Anagrafica(cont) = ""
			Next
			TipoTrib = rs.Fields("TipoTributo").Value & ""

			' Payees flagged by AnaForAbacoNonSoggettoCU produce no row at all.
			If AnaForAbacoNonSoggettoCU(rs.Fields("CodiceAna").Value) = True Then
				'Non deve essere importato in CU
			Else
				rsAna.Open("SELECT * FROM Anagrafiche where CodiceAna='" & Replace(rs.Fields("CodiceAna").Value & "", "'", "''") & "'", BaseAbaco, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
				If Not rsAna.EOF Then
					If Not IsDBNull(rsAna.Fields("CodiceFiscale").Value) Then
						Anagrafica(1) = UCase(rsAna.Fields("CodiceFiscale").Value)
					End If
					If Not IsDBNull(rsAna.Fields("RagioneSociale").Value) Then
						Anagrafica(2) = UCase(Replace(rsAna.Fields("RagioneSociale").Value, vbCrLf, ""))
					End If
					If Not IsDBNull(rsAna.Fields("Nome").Value) Then
						Anagrafica(3) = UCase(Replace(rsAna.Fields("Nome").Value, vbCrLf, ""))
					End If
					' Default sex, replaced later by AnaPerFis and again by the value derived from
					' the tax code.
					Anagrafica(4) = "M"
					Anagrafica(5) = ""
					Anagrafica(6) = ""
					Anagrafica(7) = ""
					Anagrafica(8) = ""
					Anagrafica(9) = ""
					Anagrafica(10) = ""
					' Residence is copied into both slot groups 11-13 and 14-16; a blank province
					' is looked up from the comune, and the comune code is always derived from the
					' comune name.
					If Not IsDBNull(rsAna.Fields("Comune").Value) Then
						Anagrafica(11) = UCase(rsAna.Fields("Comune").Value)
					End If
					If Not IsDBNull(rsAna.Fields("Provincia").Value) Then
						Anagrafica(12) = UCase(rsAna.Fields("Provincia").Value)
					End If
					If Trim(Anagrafica(12)) = "" Then
						Anagrafica(12) = ProvinciaDaComune(Anagrafica(11))
					End If
					Anagrafica(13) = CodiceComuneDaComune(Anagrafica(11))

					If Not IsDBNull(rsAna.Fields("Comune").Value) Then
						Anagrafica(14) = UCase(rsAna.Fields("Comune").Value)
					End If
					If Not IsDBNull(rsAna.Fields("Provincia").Value) Then
						Anagrafica(15) = UCase(rsAna.Fields("Provincia").Value)
					End If
					If Trim(Anagrafica(15)) = "" Then
						Anagrafica(15) = ProvinciaDaComune(Anagrafica(14))
					End If
					Anagrafica(16) = CodiceComuneDaComune(Anagrafica(14))

					Anagrafica(17) = ""
					Anagrafica(18) = ""
					Anagrafica(19) = ""
					Anagrafica(20) = ""
					Anagrafica(21) = ""

					' The natural-person record always overrides surname and first name, but fills
					' the tax code and residence slots only where they are still blank.
					rsAnaPF.Open("SELECT * FROM AnaPerFis where CodiceAna='" & Replace(rs.Fields("CodiceAna").Value & "", "'", "''") & "'", BaseAbaco, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
					If Not rsAnaPF.EOF Then
						If Anagrafica(1) = "" Then
							If Not IsDBNull(rsAnaPF.Fields("CodiceFiscale").Value) Then
								Anagrafica(1) = UCase(rsAnaPF.Fields("CodiceFiscale").Value)
							End If
						End If
						If Not IsDBNull(rsAnaPF.Fields("Cognome").Value) Then
							Anagrafica(2) = UCase(Replace(rsAnaPF.Fields("Cognome").Value, vbCrLf, ""))
						End If
						If Not IsDBNull(rsAnaPF.Fields("Nome").Value) Then
							Anagrafica(3) = UCase(Replace(rsAnaPF.Fields("Nome").Value, vbCrLf, ""))
						End If
						If Not IsDBNull(rsAnaPF.Fields("Sesso").Value) Then
							Anagrafica(4) = UCase(rsAnaPF.Fields("Sesso").Value)
						End If
						If Not IsDBNull(rsAnaPF.Fields("DataNascita").Value) Then
							Anagrafica(5) = FormatDateTime(rsAnaPF.Fields("DataNascita").Value, DateFormat.ShortDate)
						End If
						If Not IsDBNull(rsAnaPF.Fields("ComuneNascita").Value) Then
							Anagrafica(6) = UCase(rsAnaPF.Fields("ComuneNascita").Value)
						End If
						If Not IsDBNull(rsAnaPF.Fields("ProvinciaNascita").Value) Then
							Anagrafica(7) = UCase(rsAnaPF.Fields("ProvinciaNascita").Value)
						End If
						If Trim(Anagrafica(7)) = "" Then
							If Not IsDBNull(rsAnaPF.Fields("ComuneNascita").Value) Then
								Anagrafica(7) = ProvinciaDaComune(rsAnaPF.Fields("ComuneNascita").Value)
							End If
						End If
						If Trim(Anagrafica(11)) = "" Then
							If Not IsDBNull(rsAnaPF.Fields("Comune").Value) Then
								Anagrafica(11) = UCase(rsAnaPF.Fields("Comune").Value)
							End If
						End If
						If Trim(Anagrafica(12)) = "" Then
							If Not IsDBNull(rsAnaPF.Fields("Provincia").Value) Then
								Anagrafica(12) = UCase(rsAnaPF.Fields("Provincia").Value)
							End If
						End If
						If Trim(Anagrafica(12)) = "" Then
							If Not IsDBNull(rsAnaPF.Fields("Comune").Value) Then
								Anagrafica(12) = ProvinciaDaComune(rsAnaPF.Fields("Comune").Value)
							End If
						End If
						' Recomputed because slot 11 may have just been filled from AnaPerFis.
						Anagrafica(13) = CodiceComuneDaComune(Anagrafica(11))

						If Trim(Anagrafica(14)) = "" Then
							If Not IsDBNull(rsAnaPF.Fields("Comune").Value) Then
								Anagrafica(14) = UCase(rsAnaPF.Fields("Comune").Value)
							End If
						End If
						If Trim(Anagrafica(15)) = "" Then
							If Not IsDBNull(rsAnaPF.Fields("Provincia").Value) Then
								Anagrafica(15) = UCase(rsAnaPF.Fields("Provincia").Value)
							End If
						End If
						If Trim(Anagrafica(15)) = "" Then
							If Not IsDBNull(rsAnaPF.Fields("Comune").Value) Then
								Anagrafica(15) = ProvinciaDaComune(rsAnaPF.Fields("Comune").Value)
							End If
						End If

						Anagrafica(16) = CodiceComuneDaComune(Anagrafica(14))

					End If
					' rsAnaPF is opened and closed only when the Anagrafiche row exists; rsAna is
					' closed in every case.
					rsAnaPF.Close()

				End If
				rsAna.Close()

				' A non-blank tax code overrides sex, birth date and birth place, whatever the
				' registry tables held.
				If Trim(Anagrafica(1)) <> "" Then
					Anagrafica(4) = SessoDaCodiceFiscale(Anagrafica(1))
				End If
				If Trim(Anagrafica(1)) <> "" Then
					Anagrafica(5) = DataNascitaDaCodiceFicale(Anagrafica(1))
				End If
				If Trim(Anagrafica(1)) <> "" Then
					Anagrafica(6) = ComuneNascitaDaCodiceFiscale(Anagrafica(1))
					Anagrafica(7) = ProvinciaDaComune(Anagrafica(6))
				End If

				Dim TotaleCorrisposto As Decimal = 0
				Dim RiduzioneImponibiliEImporti As Decimal = 0
				' Both arrays are indexed by the non-subject type code itself, so codes must lie
				' in 0 to 24; a larger code raises an error that goes to Errore. Slot 0 collects
				' QuotaProvvigioni with label "0".
				Dim SommeNonSoggetteRiduzione(24) As String
				Dim ImportoSommeNonSoggetteRiduzione(24) As Decimal
				For cont As Integer = 0 To 24
					SommeNonSoggetteRiduzione(cont) = "0"
					ImportoSommeNonSoggetteRiduzione(cont) = 0
				Next
				Dim Imponibile As Decimal = 0
				Dim ImportoRitenuta As Decimal = 0
				Dim RitenutaSospesa As Decimal = 0


				' ciclo sugli importi
				rsMovRA.Open("SELECT * FROM MovRA WHERE CODICEAZ='" & Replace(CodAnaAzienda & "", "'", "''") & "' " &
									"AND DataOperazione>=" & DQ(aDataDal, "MM/dd/yyyy", TipoServer) & " " &
									"and DataOperazione<=" & DQ(aDataAl, "MM/dd/yyyy", TipoServer) & " " &
									"And AzioneSuRitenuta='R' " &
									"AND CodiceAna='" & Replace(rs.Fields("CodiceAna").Value & "", "'", "''") & "' " &
									"AND TipoTributo='" & Replace(rs.Fields("TipoTributo").Value & "", "'", "''") & "' " &
									"ORDER BY DataOperazione;",
									BaseAbaco, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
				Do While Not rsMovRA.EOF
					Dim rsX As New ADODB.Recordset
					' Looks for a 'G' record for the same company, payee, invoice number and
					' invoice date, with no period limit; a movement without one adds nothing to
					' the totals.
					rsX.Open("SELECT * FROM MovRA WHERE CODICEAZ='" & Replace(CodAnaAzienda & "", "'", "''") & "' " &
										"AND CodiceAna='" & Replace(rsMovRA.Fields("CodiceAna").Value & "", "'", "''") & "' " &
										"AND NumeroFattura='" & Replace(rsMovRA.Fields("NumeroFattura").Value & "", "'", "''") & "' " &
										"AND DataFattura=" & DQ(rsMovRA.Fields("DataFattura").Value, "MM/dd/yyyy", TipoServer) & " " &
										"AND AzioneSuRitenuta='G'",
										BaseAbaco, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
					If Not rsX.EOF Then
						If Not IsDBNull(rsMovRA.Fields("TipoTributo").Value) Then
							TipoTrib = rsMovRA.Fields("TipoTributo").Value
						End If
						If Not IsDBNull(rsMovRA.Fields("DataOperazione").Value) Then
							AnnoOp = Year(rsMovRA.Fields("DataOperazione").Value)
						End If

						If Not IsDBNull(rsMovRA.Fields("TotaleCorrisposto").Value) Then
							TotaleCorrisposto = TotaleCorrisposto + rsMovRA.Fields("TotaleCorrisposto").Value
						End If

						' Example: type "3" with SommaNonSoggetta 100 stores label "3" in slot 3
						' and adds 100 to its amount; blank, null or "0" types are ignored.
						Dim TipoSommeNonSoggette As Integer
						If Not IsDBNull(rsMovRA.Fields("TipoSommaNonSoggetta").Value) Then
							If rsMovRA.Fields("TipoSommaNonSoggetta").Value <> "" Then
								If rsMovRA.Fields("TipoSommaNonSoggetta").Value <> "0" Then
									TipoSommeNonSoggette = rsMovRA.Fields("TipoSommaNonSoggetta").Value
									SommeNonSoggetteRiduzione(TipoSommeNonSoggette) = rsMovRA.Fields("TipoSommaNonSoggetta").Value
									If Not IsDBNull(rsMovRA.Fields("SommaNonSoggetta").Value) Then
										ImportoSommeNonSoggetteRiduzione(TipoSommeNonSoggette) = ImportoSommeNonSoggetteRiduzione(TipoSommeNonSoggette) + rsMovRA.Fields("SommaNonSoggetta").Value
									End If
								End If
							End If
						End If

						' Forfettari types share the same arrays, so a forfettari code equal to an
						' ordinary code merges into the same slot.
						Dim TipoSommeNonSoggetteForfetari As Integer
						If Not IsDBNull(rsMovRA.Fields("TipoSommaNonSoggettaForfettari").Value) Then
							If rsMovRA.Fields("TipoSommaNonSoggettaForfettari").Value <> "" Then
								If rsMovRA.Fields("TipoSommaNonSoggettaForfettari").Value <> "0" Then
									TipoSommeNonSoggetteForfetari = rsMovRA.Fields("TipoSommaNonSoggettaForfettari").Value
									SommeNonSoggetteRiduzione(TipoSommeNonSoggetteForfetari) = rsMovRA.Fields("TipoSommaNonSoggettaForfettari").Value
									If Not IsDBNull(rsMovRA.Fields("SommaNonSoggettaForfettari").Value) Then
										ImportoSommeNonSoggetteRiduzione(TipoSommeNonSoggetteForfetari) = ImportoSommeNonSoggetteRiduzione(TipoSommeNonSoggetteForfetari) + rsMovRA.Fields("SommaNonSoggettaForfettari").Value
									End If
								End If
							End If
						End If

						If Not IsDBNull(rsMovRA.Fields("QuotaProvvigioni").Value) Then
							ImportoSommeNonSoggetteRiduzione(0) = ImportoSommeNonSoggetteRiduzione(0) + rsMovRA.Fields("QuotaProvvigioni").Value
						End If

						' Conventional non-subject sums and advanced expenses are both summed into
						' one reduction total, later AU001005.
						If Not IsDBNull(rsMovRA.Fields("SommaNonSoggettaConv").Value) Then
							RiduzioneImponibiliEImporti = RiduzioneImponibiliEImporti + rsMovRA.Fields("SommaNonSoggettaConv").Value
						End If
						If Not IsDBNull(rsMovRA.Fields("SpeseAnticipate").Value) Then
							RiduzioneImponibiliEImporti = RiduzioneImponibiliEImporti + rsMovRA.Fields("SpeseAnticipate").Value
						End If
						If Not IsDBNull(rsMovRA.Fields("Imponibile").Value) Then
							Imponibile = Imponibile + rsMovRA.Fields("Imponibile").Value
						End If
						If Not IsDBNull(rsMovRA.Fields("ImportoRitenuta").Value) Then
							ImportoRitenuta = ImportoRitenuta + rsMovRA.Fields("ImportoRitenuta").Value
						End If
						If Not IsDBNull(rsMovRA.Fields("RitenutaSospesa").Value) Then
							RitenutaSospesa = RitenutaSospesa + rsMovRA.Fields("RitenutaSospesa").Value
						End If


					End If
					rsX.Close()
					rsMovRA.MoveNext()
				Loop
				rsMovRA.Close()

				' Counts non-zero slots, slot 0 included; more than one means the payee is split
				' over several lines.
				Dim NumeroProvvigioni As Integer = 0
				For I As Integer = 0 To 24
					If ImportoSommeNonSoggetteRiduzione(I) <> 0 Then
						NumeroProvvigioni = NumeroProvvigioni + 1
					End If
				Next

				Dim ERRORE As Boolean = False

				' Failed checks never stop the import: the row is still saved, with the flag
				' carried in Dato(24).
				If Trim(Anagrafica(1)) = "" Then
					ERRORE = True
				End If
				If CheckCodFiscale(Anagrafica(1)) = False Then
					ERRORE = True
				End If
				If Trim(Anagrafica(2)) = "" Then
					ERRORE = True
				End If

				' Personal fields are required only when the tax code is not numeric.
				If IsNumeric(Anagrafica(1)) = False Then
					If Trim(Anagrafica(3)) = "" Then
						ERRORE = True
					End If

					If Trim(Anagrafica(4)) = "" Then
						ERRORE = True
					End If
					If Trim(Anagrafica(5)) = "" Then
						ERRORE = True
					End If
					If IsDate(Anagrafica(5)) = False Then
						ERRORE = True
					End If
					If Trim(Anagrafica(6)) = "" Then
						ERRORE = True
					End If
					If Trim(Anagrafica(7)) = "" Then
						ERRORE = True
					End If
				End If

				' Mid takes up to two characters, so only a tax type that is exactly "N" keeps
				' residence data; e.g. "N" keeps it, any other code blanks all six residence
				' slots.
				If Mid(Trim(TipoTrib), 1, 2) = "N" Then
					If Trim(Anagrafica(11)) = "" Then
						Anagrafica(12) = ""
						Anagrafica(13) = ""
						ERRORE = True
					End If
					If Trim(Anagrafica(14)) = "" Then
						Anagrafica(15) = ""
						Anagrafica(16) = ""
					End If
				Else
					Anagrafica(11) = ""
					Anagrafica(12) = ""
					Anagrafica(13) = ""
					Anagrafica(14) = ""
					Anagrafica(15) = ""
					Anagrafica(16) = ""
				End If

				If TotaleCorrisposto = 0 Then
					ERRORE = True
				End If

				' Each value is trimmed and cut to a fixed length, e.g. tax code 16, surname 24,
				' name 20, comune 35, province 2, comune code 4.
				Dato(0) = "1"
				Dato(1) = Mid(Trim(Anagrafica(1)), 1, 16)
				Dato(2) = Mid(Trim(Anagrafica(2)), 1, 24)
				Dato(3) = Mid(Trim(Anagrafica(3)), 1, 20)
				Dato(4) = Mid(Trim(Anagrafica(4)), 1, 1)
				Dato(5) = Mid(Trim(Anagrafica(5)), 1, 10)
				Dato(6) = Mid(Trim(Anagrafica(6)), 1, 35)
				Dato(7) = Mid(Trim(Anagrafica(7)), 1, 2)
				Dato(8) = Mid(Trim(Anagrafica(8)), 1, 3)
				Dato(9) = Mid(Trim(Anagrafica(9)), 1, 1)
				Dato(10) = Mid(Trim(Anagrafica(10)), 1, 1)
				Dato(11) = Mid(Trim(Anagrafica(11)), 1, 35)
				Dato(12) = Mid(Trim(Anagrafica(12)), 1, 2)
				Dato(13) = Mid(Trim(Anagrafica(13)), 1, 4)
				Dato(14) = Mid(Trim(Anagrafica(14)), 1, 35)
				Dato(15) = Mid(Trim(Anagrafica(15)), 1, 2)
				Dato(16) = Mid(Trim(Anagrafica(16)), 1, 4)
				Dato(17) = Mid(Trim(Anagrafica(17)), 1, 16)
				Dato(18) = Mid(Trim(Anagrafica(18)), 1, 16)
				Dato(19) = Mid(Trim(Anagrafica(19)), 1, 40)
				Dato(20) = Mid(Trim(Anagrafica(20)), 1, 40)
				Dato(21) = Mid(Trim(Anagrafica(21)), 1, 16)

				Dato(22) = False

				Dato(23) = True
				' Provisional flag; it is overwritten after the AU001 checks below.
				Dato(24) = ERRORE
				Dato(25) = ""
				Dato(26) = 0

				' Line counter, raised for each extra line in the multi-line loop.
				Dato(27) = 1
				Dato(28) = "0"
				Dato(29) = "0"
				Dato(30) = "000000"
				Dato(31) = ""
				Dato(32) = False
				Dato(33) = ""
				Dato(34) = ""
				Dato(35) = False
				Dato(36) = 0
				Dato(37) = ""
				Dato(38) = 0
				Dato(39) = False

				Dato(40) = False


				AU001001 = Mid(Trim(TipoTrib), 1, 2)
				AU001002 = ""
				AU001003 = False
				AU001004 = TotaleCorrisposto

				AU001005 = RiduzioneImponibiliEImporti
				AU001006 = "0"
				AU001007 = 0
				' The first non-zero slot in index order fills AU001006 and AU001007, and
				' IndiceProv marks where the multi-line loop starts; e.g. slot 0 = 50 and slot 3 =
				' 100 give "0"/50 here and "3"/100 on the second line.
				Dim IndiceProv As Integer = 0
				For I As Integer = 0 To 24
					If ImportoSommeNonSoggetteRiduzione(I) <> 0 Then
						AU001006 = SommeNonSoggetteRiduzione(I)
						AU001007 = ImportoSommeNonSoggetteRiduzione(I)
						IndiceProv = I
						Exit For
					End If
				Next

				AU001008 = Imponibile
				AU001009 = ImportoRitenuta
				AU001010 = 0 'Abbassamento aliquota secondo convenzione
				AU001011 = RitenutaSospesa
				AU001012 = 0
				AU001013 = 0

				AU001014 = 0
				AU001015 = 0
				AU001016 = 0
				AU001017 = 0
				AU001018 = 0
				AU001019 = 0
				AU001020 = 0
				AU001022 = 0
				AU001029 = ""
				AU001030 = ""
				AU001031 = ""
				AU001032 = ""
				AU001033 = ""
				AU001034 = 0
				AU001035 = 0
				AU001036 = False
				AU001037 = 0
				AU001038 = 0
				AU001039 = 0
				AU001040 = 0
				AU001041 = 0
				AU001042 = 0

				AU001052 = ""
				AU001053 = 0
				AU001054 = 0
				AU001055 = 0
				AU001056 = 0
				AU001057 = 0
				AU001058 = 0
				AU001059 = 0
				AU001060 = 0
				AU001061 = 0
				AU001062 = 0

				AU001071 = ""
				AU001072 = ""
				AU001073 = ""

				AU001101 = ""
				AU001102 = 0
				AU001103 = 0
				AU001104 = 0
				AU001105 = ""
				AU001106 = 0
				AU001107 = 0
				AU001108 = 0

				AU001131 = 0
				AU001132 = 0
				AU001133 = 0
				AU001134 = 0
				AU001135 = 0
				AU001136 = 0
				AU001137 = 0
				AU001138 = 0


				If AU001001 = "" Then
					ERRORE = True
				End If
				If Trim(AU001002) = "" Then
					' AU001002 is blank and AU001003 False here, so this flags the row exactly
					' when the tax type is G, H or I.
					If AU001001 = "G" Or AU001001 = "H" Or AU001001 = "I" Or AU001003 Then
						ERRORE = True
					End If
				End If

				If AU001001 <> "X" Then
					If AU001001 <> "Y" Then
						If AU001003 = False Then
							If AU001004 = 0 Then
								ERRORE = True
							End If
						End If
					End If
				End If

				If CDec(AU001004) = 0 Then
					ERRORE = True
				End If

				' Example: total 1000, reduction 100, non-subject 200 gives 700, which must equal
				' Imponibile; the check runs only with at most one non-zero slot, when AU001007
				' holds all non-subject amounts.
				Dim DiffRitenuta As Decimal = CDec(AU001004) - CDec(AU001005) - CDec(AU001007)
				If NumeroProvvigioni <= 1 Then
					If CDec(AU001008) <> DiffRitenuta Then
						ERRORE = True
					End If
					If AU001009 + AU001010 > AU001008 Then
						ERRORE = True
					End If
				End If

				' Reductions plus non-subject sums may not exceed the total paid; e.g. 600 + 500
				' against 1000 is flagged.
				If CDec(AU001005) + CDec(AU001007) > CDec(AU001004) Then
					ERRORE = True
				End If
				If AU001007 <> 0 Then
					If AU001006 = "0" Then
						ERRORE = True
					End If
				End If
				' Non-subject codes "8" and "9" are always flagged.
				If AU001006 = "8" Then
					ERRORE = True
				End If
				If AU001006 = "9" Then
					ERRORE = True
				End If

				' AU001012 to AU001019 are all zero above, so these comparisons cannot set the
				' flag on this path.
				If AU001001 <> "N" Then
					If AU001012 <> 0 Then
						ERRORE = True
					End If
				End If
				If AU001014 > AU001012 + AU001013 Then
					ERRORE = True
				End If
				If AU001017 > AU001015 + AU001016 Then
					ERRORE = True
				End If
				If AU001019 > AU001018 Then
					ERRORE = True
				End If

				' Final flag after all registry and amount checks.
				Dato(24) = ERRORE

				Dim CountControlli As Integer = 1
				Dim ControlloOK As Boolean = False
				Dim ContatoreMovimentazione As Long = 0

				' loop sui movimenti
				If NumeroProvvigioni > 1 Then
					For J As Integer = IndiceProv To 24
						If ImportoSommeNonSoggetteRiduzione(J) <> 0 Then
							If J = IndiceProv Then
								ContatoreMovimentazione = ProgressivoLibero()
								' esiste la prima linea
							Else
								CountControlli = CountControlli + 1
								ControlloOK = True
								Dato(27) = CountControlli
								AU001001 = ""
								AU001004 = 0
								AU001006 = SommeNonSoggetteRiduzione(J)
								AU001007 = ImportoSommeNonSoggetteRiduzione(J)
							End If

							SalvaH_Da_Abaco(ContatoreMovimentazione, CountControlli, ControlloOK)

						End If

					Next
				Else
					' movimentazione singola intera?
					AggiungiRiga(ControlloOK, CountControlli, 0, 0, True, ContatoreMovimentazione)

				End If

			End If

			rs.MoveNext()
		Loop
		rs.Close()
		' Closes the connection opened by ApriDBAbaco once every group is processed.
		BaseAbaco.Close()

		AccendiLBLAnomalie()

		Me.Enabled = True
		If SplashScreenManagerAttesa.IsSplashFormVisible Then
			SplashScreenManagerAttesa.CloseWaitForm()
		End If
		' Exit Sub keeps a successful run from falling into the error handler.
		Exit Sub

Errore:
		' The form is re-enabled and the wait form closed before the resume decision, so a resumed
		' import continues with the form enabled and no wait form.
		Me.Enabled = True
		If SplashScreenManagerAttesa.IsSplashFormVisible Then
			SplashScreenManagerAttesa.CloseWaitForm()
		End If

		' Any answer other than "N" resumes at the statement after the failing one; with "N" the
		' open recordsets and the connection are closed, ending the import.
		If GestioneERRORE(Err.Number, Err.Description, Me.Text & " - ImportQuadroH_Da_Abaco", False) <> "N" Then
			Resume Next
		End If
		If rsMovRA.State = ADODB.ObjectStateEnum.adStateOpen Then rsMovRA.Close()
		If rsAnaPF.State = ADODB.ObjectStateEnum.adStateOpen Then rsAnaPF.Close()
		If rsAna.State = ADODB.ObjectStateEnum.adStateOpen Then rsAna.Close()
		If rs.State = ADODB.ObjectStateEnum.adStateOpen Then rs.Close()
		If BaseAbaco.State = ADODB.ObjectStateEnum.adStateOpen Then BaseAbaco.Close()
	End Sub

#End Region

#End Region

#End Region

End Class
