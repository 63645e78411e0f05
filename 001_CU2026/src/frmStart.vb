' Startup splash form that finds the data file, builds the ADO connection string, checks the
' licence and the archive year, and then opens frmInputAzienda. EseguiProgramma runs on a click on
' the form or on the first Timer1 tick, and it stops both timers before doing any work. Until
' then, Timer2 fades the form out. The database path and server type are read from the CU2026
' registry settings and written back there. The routine fills the Base connection and the path,
' type and connection-string values, and ends the process with End when a step cannot go on.
Imports System.ComponentModel
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraEditors
Imports ADODB
Imports DevExpress.XtraBars

Public Class frmStart

    ''' <summary>
    ''' Form opacity used by the fade; it is reset to 1 (fully opaque) on load.
    ''' </summary>
    Dim ValoreOP As Double

#Region "Eventi maschera"

    Private Sub frmStart_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Version.Text = "Versione: " & My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor
        Timer1.Enabled = True
        Timer2.Enabled = True

        ValoreOP = 1

        ' Clears the ChiudiXErrore setting at every start.
        SaveSetting("CU2026", "Run", "ChiudiXErrore", "")

    End Sub

    ''' <summary>
    ''' A click on the form, logo, version or title starts at once instead of waiting for Timer1.
    ''' </summary>
    Private Sub Form_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseClick, PictureBoxLogo.MouseClick, Version.MouseClick, ApplicationTitle.MouseClick

        EseguiProgramma()

    End Sub

#End Region

#Region "Procedure"

    Private Sub EseguiProgramma()

        ' Stores "Major.Minor", for example version 3.1 gives "3.1".
        SaveSetting("CU2026", "Costanti", "Rel", My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor)

        ' From here on, errors jump to errori. It resumes at the next statement unless
        ' GestioneERRORE returns "N", in which case the process ends.
        On Error GoTo errori

        Timer1.Enabled = False
        Timer2.Enabled = False

        Me.Enabled = False
        Cursor.Current = Cursors.WaitCursor


        TipoServerDB = GetSetting("CU2026", "Costanti", "TipoServer", "")

        CartellaDtb = GetSetting("CU2026", "Costanti", "Connessione", "")

        ' With no saved path, it builds the default path under the common application data folder,
        ' with an .mdf or .mdb extension chosen by the saved server type, and saves that path.
        If Trim(CartellaDtb) = "" Then

            CartellaDtb = Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData)

            If TipoServerDB = "SQL" Then

                CartellaDtb = CartellaDtb & "\ZallaFen\CU2026\DatiCU2026.mdf"

            Else

                CartellaDtb = CartellaDtb & "\ZallaFen\CU2026\DatiCU2026.mdb"

            End If

            SaveSetting("CU2026", "Costanti", "Connessione", CartellaDtb)

        End If

        If IO.File.Exists(CartellaDtb) = True Then

            ' A path equal to the default .mdf location forces SQL mode even if the saved type
            ' said otherwise.
            If CartellaDtb = Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) & "\ZallaFen\CU2026\DatiCU2026.mdf" Then

                TipoServerDB = "SQL"

            End If

            If TipoServerDB = "SQL" Then

                StringaConnessioneDB = "Provider=SQLNCLI11;Server=(LocalDB)\DatiCU2026;Trusted_Connection=yes;AttachDbFileName=" & CartellaDtb & ""

            Else

                StringaConnessioneDB = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & CartellaDtb & ";Mode=ReadWrite|Share Deny None;Persist Security Info=False;Jet OLEDB:Database Password=<DB_PASSWORD>;"

            End If

            Base.ConnectionString = StringaConnessioneDB

        Else

            Me.Enabled = True

            If TipoServerDB = "SQL" Then

                FolderBrowserDialogDatabase.ShowDialog()

                ' The folder counts as valid only if it holds DatiCU2026.mdf. Otherwise the saved
                ' path is cleared, so the next start rebuilds the default, and the program exits.
                If IO.File.Exists(FolderBrowserDialogDatabase.SelectedPath & "\" & "DatiCU2026.mdf") = True Then

                    SaveSetting("CU2026", "Costanti", "Connessione", FolderBrowserDialogDatabase.SelectedPath & "\DatiCU2026.mdf")

                    CartellaDtb = FolderBrowserDialogDatabase.SelectedPath & "\DatiCU2026.mdf"

                    StringaConnessioneDB = "Provider=SQLNCLI11;Server=(LocalDB)\DatiCU2026;Trusted_Connection=yes;AttachDbFileName=" & CartellaDtb & ""

                    Base.ConnectionString = StringaConnessioneDB
                    Base.CursorLocation = CursorLocationEnum.adUseClient

                Else

                    SaveSetting("CU2026", "Costanti", "Connessione", "")

                    End

                End If

            Else

                openfiledialogDatabase.InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData)

                openfiledialogDatabase.ShowDialog()

                If openfiledialogDatabase.FileName <> "DatiCU2026.mdb" Then

                    SaveSetting("CU2026", "Costanti", "Connessione", openfiledialogDatabase.FileName)

                    CartellaDtb = openfiledialogDatabase.FileName

                    StringaConnessioneDB = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & CartellaDtb & ";Mode=ReadWrite|Share Deny None;Persist Security Info=False;Jet OLEDB:Database Password=<DB_PASSWORD>;"

                    Base.ConnectionString = StringaConnessioneDB
                    Base.CursorLocation = CursorLocationEnum.adUseServer

                Else

                    End

                End If

            End If

        End If

        ' Saves the server type, which may have been switched to SQL above.
        SaveSetting("CU2026", "Costanti", "TipoServer", TipoServerDB)

        Me.Enabled = False


        ' The licence must be confirmed before the database is opened.
        PrimoControlloLicenza()

        ' In ADO, 0 means no timeout, so connecting and commands wait as long as needed.
        Base.ConnectionTimeout = 0
        Base.CommandTimeout = 0

        Base.Open()

        If VerificaAnnoDB() = False Then

            MsgBox("Archivio non compatibile con la versione installata.", MsgBoxStyle.Exclamation, "Controllo Archivio")
            Base.Close()
            End

        End If

        lblConversioni.Visible = True

        ' If Conversioni returns False, the splash stays open and disabled.
        If Conversioni() Then

            lblConversioni.Visible = False

            Cursor.Current = Cursors.Default

            Me.Enabled = True
            frmInputAzienda.Show()

            ' The splash closes only after frmInputAzienda is shown.
            Me.Close()
            Me.Dispose()

        End If

        Exit Sub

errori:

        If GestioneERRORE(Err.Number, Err.Description, "EseguiProgramma", False) <> "N" Then Resume Next
        End

    End Sub

    ''' <summary>
    ''' Returns True only when _COSTANTI has a row with ANNO '2026'. Any exception, such as a
    ''' missing table, gives False.
    ''' </summary>
    Private Function VerificaAnnoDB() As Boolean

        Dim Ritorno As Boolean

        Ritorno = False

        Try

            Dim TBL_C As New ADODB.Recordset

            TBL_C.Open("SELECT ANNO FROM [_COSTANTI] WHERE ANNO='" & 2026L & "'", Base, CursorTypeEnum.adOpenKeyset, LockTypeEnum.adLockReadOnly)

            If TBL_C.EOF = False Then Ritorno = True

            TBL_C.Close()

        Catch ex As Exception

            Ritorno = False

        End Try

        Return Ritorno


    End Function

    Private Sub PrimoControlloLicenza()

        Dim ClsControllaAttivazione As New RegistrazioneCU2026.clsRegistrazioneCU2026

        ClsControllaAttivazione.ControlloAttivazione(False, Application.StartupPath)
        Cursor.Current = Cursors.Default

        ' Pumps window messages until the activation check reports it has finished. The process
        ' ends if no licence is present.
        Do Until ClsControllaAttivazione.FinitoAttivazione()
            Application.DoEvents()
        Loop

        If ClsControllaAttivazione.PresenzaLicenza() = False Then End

        ClsControllaAttivazione = Nothing

    End Sub

#End Region

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        EseguiProgramma()
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick

        ' Each tick lowers opacity by 0.05, so starting from 1 the form is fully transparent after
        ' 20 ticks.
        ValoreOP = ValoreOP - 0.05
        Me.Opacity = ValoreOP


    End Sub

End Class
