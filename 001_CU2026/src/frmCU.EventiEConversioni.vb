' Handles events on the frmCU form. The G, H and L module spinners reload their quadro fields, and
' the send-type option turns those quadri's checkboxes on or off. Double-clicking any of the
' annotation code boxes looks the code up and appends its description to the annotations text.
' Closing the form blanks a saved setting, and three helpers turn user text into numbers, falling
' back to zero.
Imports System.Data.SqlClient
Imports Utility
Imports DevExpress.XtraEditors
Imports DevExpress.XtraLayout.Utils
Imports DevExpress.Utils
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports System.Math
Imports DevExpress.XtraReports.Design.DataSourceWizard
Imports DevExpress.XtraPrinting.BarCode
Imports System.Security.Cryptography

Partial Public Class frmCU
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Each spinner handler clears, reloads, then refills. The optional arguments of RiempiDatiHGL
    ''' come in flag/value pairs: H uses positions 2 and 3, G uses 4 and 5, and L uses 6 and 7. For
    ''' example, the G spinner at 3 passes False, 0, True, 3, (omitted), 0.
    ''' </summary>
    Private Sub udNModuliG_ValueChanged(sender As Object, e As EventArgs) Handles udNModuliG.ValueChanged
        Call SvuotaCampiGHL(True)
        Call RiempiDatiHGL(ProgressivoCU, False, 0, True, udNModuliG.Value, , 0)
        Call RiempiCampiGHL()
    End Sub

    Private Sub udNModuliH_ValueChanged(sender As Object, e As EventArgs) Handles udNModuliH.ValueChanged
        Call SvuotaCampiGHL(, True)
        Call RiempiDatiHGL(ProgressivoCU, True, udNModuliH.Value, , , , 0)
        Call RiempiCampiGHL()
    End Sub

    Private Sub udNModuliL_ValueChanged(sender As Object, e As EventArgs) Handles udNModuliL.ValueChanged
        Call SvuotaCampiGHL(, , True)
        Call RiempiDatiHGL(ProgressivoCU, False, 0, , , True, udNModuliL.Value)
        Call RiempiCampiGHL()
    End Sub
    ''' <summary>
    ''' Setting Checked to False only raises CheckedChanged when the value actually changes, so each
    ''' handler is also called directly to make it run in every case. Those handlers therefore
    ''' receive Nothing for both sender and e.
    ''' </summary>
    Private Sub optTipoInvio_2_CheckedChanged(sender As Object, e As EventArgs) Handles optTipoInvio_2.CheckedChanged
        If optTipoInvio_2.Checked Then
            chkQuadroG.Checked = False
            chkQuadroG.Enabled = False
            Call chkQuadroG_CheckedChanged(Nothing, Nothing)

            chkQuadroH.Checked = False
            chkQuadroH.Enabled = False
            Call chkQuadroH_CheckedChanged(Nothing, Nothing)

            chkQuadroL.Checked = False
            chkQuadroL.Enabled = False
            Call chkQuadroL_CheckedChanged(Nothing, Nothing)

        Else
            chkQuadroG.Enabled = True
            Call chkQuadroG_CheckedChanged(Nothing, Nothing)

            chkQuadroH.Enabled = True
            Call chkQuadroH_CheckedChanged(Nothing, Nothing)

            chkQuadroL.Enabled = True
            Call chkQuadroL_CheckedChanged(Nothing, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' One handler serves all 56 boxes, txtDN001001 through txtDN001056, and works on whichever box
    ''' raised the event.
    ''' </summary>
    Private Sub txtDN0010XX_DoubleClick(sender As Object, e As EventArgs) Handles txtDN001001.DoubleClick, txtDN001002.DoubleClick, txtDN001003.DoubleClick, txtDN001004.DoubleClick, txtDN001005.DoubleClick,
                                                                                 txtDN001006.DoubleClick, txtDN001007.DoubleClick, txtDN001008.DoubleClick, txtDN001009.DoubleClick, txtDN001010.DoubleClick,
                                                                                 txtDN001011.DoubleClick, txtDN001012.DoubleClick, txtDN001013.DoubleClick, txtDN001014.DoubleClick, txtDN001015.DoubleClick,
                                                                                 txtDN001016.DoubleClick, txtDN001017.DoubleClick, txtDN001018.DoubleClick, txtDN001019.DoubleClick, txtDN001020.DoubleClick,
                                                                                 txtDN001021.DoubleClick, txtDN001022.DoubleClick, txtDN001023.DoubleClick, txtDN001024.DoubleClick, txtDN001025.DoubleClick,
                                                                                 txtDN001026.DoubleClick, txtDN001027.DoubleClick, txtDN001028.DoubleClick, txtDN001029.DoubleClick, txtDN001030.DoubleClick,
                                                                                 txtDN001031.DoubleClick, txtDN001032.DoubleClick, txtDN001033.DoubleClick, txtDN001034.DoubleClick, txtDN001035.DoubleClick,
                                                                                 txtDN001036.DoubleClick, txtDN001037.DoubleClick, txtDN001038.DoubleClick, txtDN001039.DoubleClick, txtDN001040.DoubleClick,
                                                                                 txtDN001041.DoubleClick, txtDN001042.DoubleClick, txtDN001043.DoubleClick, txtDN001044.DoubleClick, txtDN001045.DoubleClick,
                                                                                 txtDN001046.DoubleClick, txtDN001047.DoubleClick, txtDN001048.DoubleClick, txtDN001049.DoubleClick, txtDN001050.DoubleClick,
                                                                                 txtDN001051.DoubleClick, txtDN001052.DoubleClick, txtDN001053.DoubleClick, txtDN001054.DoubleClick, txtDN001055.DoubleClick,
                                                                                 txtDN001056.DoubleClick
        On Error GoTo ErrHand

        Dim MyTxt As TextEdit
        Dim MyRs As ADODB.Recordset

        ' If the sender is not a TextEdit, this assignment raises an error, which is handled at
        ' ErrHand.
        MyTxt = sender

        ' A blank or whitespace-only box does nothing and opens no recordset.
        If Trim(MyTxt.Text) = "" Then Exit Sub


        MyRs = New ADODB.Recordset
        ' Single quotes are doubled so the code stays inside the SQL literal. For example, A'B is
        ' sent as 'A''B'.
        MyRs.Open("SELECT DESCRIZIONE FROM _TCANNOTAZIONI WHERE CODICE='" & Replace(MyTxt.Text, "'", "''") & "'", Base, ADODB.CursorTypeEnum.adOpenDynamic, ADODB.LockTypeEnum.adLockOptimistic)

        ' The description is appended on a new line after the existing annotations, so
        ' double-clicking the same code twice adds it twice. A NULL description adds nothing, and
        ' an unknown code warns the user and puts focus back on the box.
        If MyRs.EOF = False Then
            If IsDBNull(MyRs.Fields("DESCRIZIONE").Value) = False Then
                txtANNOTAZIONI.Text = txtANNOTAZIONI.Text & Environment.NewLine & MyRs.Fields("DESCRIZIONE").Value
            End If
        Else
            MsgBox("Codice assente in Tabella C annotazioni", MsgBoxStyle.Exclamation, "Controllo")
            MyTxt.Focus()
        End If

        If MyRs.State <> ADODB.ObjectStateEnum.adStateClosed Then MyRs.Close()
        Exit Sub
' The cursor is reset first. If GestioneERRORE returns anything other than "N", execution resumes
' at the statement after the failing one; otherwise any open recordset is closed.
ErrHand:
        System.Windows.Forms.Cursor.Current = Cursors.Default
        If GestioneERRORE(Err.Number, Err.Description, "txtDN0010XX_DoubleClick", False) <> "N" Then
            Resume Next
        End If
        If Not MyRs Is Nothing AndAlso MyRs.State <> ADODB.ObjectStateEnum.adStateClosed Then MyRs.Close()
    End Sub

    ''' <summary>
    ''' Shows the search dialog over _TCANNOTAZIONI modally and disposes it afterwards. This handler
    ''' does not read back any selection.
    ''' </summary>
    Private Sub cmdHelpAnnotazioni_Click(sender As Object, e As EventArgs) Handles cmdHelpAnnotazioni.Click

        Dim H As New frmRicerca

        Call H.CortruisciRicerca("_TCANNOTAZIONI", "")
        H.ShowDialog()
        H.Dispose()

    End Sub

    ''' <summary>
    ''' Blanks the CUAperta value under CU2026/Run every time the form closes.
    ''' </summary>
    Private Sub frmCU_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        SaveSetting("CU2026", "Run", "CUAperta", "")
    End Sub

    ''' <summary>
    ''' An empty or non-numeric string becomes "0" before conversion, so "" and "abc" both give 0.
    ''' Nothing also compares equal to "" and gives 0. Parsing follows the current culture.
    ''' </summary>
    Private Function CDecVS(StringaNumero As String) As Decimal

        If StringaNumero = "" Then StringaNumero = "0"
        If IsNumeric(StringaNumero) = False Then StringaNumero = "0"

        CDecVS = StringaNumero
    End Function

    ''' <summary>
    ''' Uses the same zero fallback, but the implicit conversion rounds to even, so 2.5 gives 2 and
    ''' 3.5 gives 4. A numeric string outside the Integer range passes IsNumeric and then raises an
    ''' overflow error.
    ''' </summary>
    Private Function CIntVS(StringaNumero As String) As Integer

        If StringaNumero = "" Then StringaNumero = "0"
        If IsNumeric(StringaNumero) = False Then StringaNumero = "0"

        CIntVS = StringaNumero
    End Function

    ''' <summary>
    ''' Uses the same zero fallback as CDecVS, converting to Double.
    ''' </summary>
    Private Function CDblVS(StringaNumero As String) As Double

        If StringaNumero = "" Then StringaNumero = "0"
        If IsNumeric(StringaNumero) = False Then StringaNumero = "0"

        CDblVS = StringaNumero
    End Function

    Private Sub txtCF_EditValueChanged(sender As Object, e As EventArgs) Handles txtCF.EditValueChanged

    End Sub

    Private Sub Label202_Click(sender As Object, e As EventArgs) Handles Label202.Click

    End Sub

    Private Sub Label201_Click(sender As Object, e As EventArgs) Handles Label201.Click

    End Sub

    Private Sub txtDN001030_EditValueChanged(sender As Object, e As EventArgs) Handles txtDN001030.EditValueChanged

    End Sub

    Private Sub Label200_Click(sender As Object, e As EventArgs) Handles Label200.Click

    End Sub

    Private Sub txtDN001031_EditValueChanged(sender As Object, e As EventArgs) Handles txtDN001031.EditValueChanged

    End Sub

    Private Sub Label199_Click(sender As Object, e As EventArgs) Handles Label199.Click

    End Sub

    Private Sub txtDN001032_EditValueChanged(sender As Object, e As EventArgs) Handles txtDN001032.EditValueChanged

    End Sub

    Private Sub Label198_Click(sender As Object, e As EventArgs) Handles Label198.Click

    End Sub

    Private Sub txtDN001033_EditValueChanged(sender As Object, e As EventArgs) Handles txtDN001033.EditValueChanged

    End Sub

    Private Sub Label197_Click(sender As Object, e As EventArgs) Handles Label197.Click

    End Sub

    Private Sub txtDN001034_EditValueChanged(sender As Object, e As EventArgs) Handles txtDN001034.EditValueChanged

    End Sub
End Class
