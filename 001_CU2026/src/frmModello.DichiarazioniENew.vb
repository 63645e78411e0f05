' Holds the form's state: three flags and seven public OleDb adapter/DataSet pairs, created with
' the form, plus a constructor that builds the designer controls and a Dispose override that frees
' the designer's component container.
Partial Public Class frmModello
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Richiesto da Progettazione Windows Form

#Region "Dichiarazioni"

    Private ControllaUscita As Boolean = True
    Private InviaFile As Boolean = False
    Private ControlloFormaleScrittoLog As Boolean = False

    ''' <summary>
    ''' Each adapter pairs with the DataSet declared after it; being public, other classes can fill
    ''' or read them directly.
    ''' </summary>
    Public daD As New OleDb.OleDbDataAdapter()
    Public dsD As New DataSet()

    Public daG1 As New OleDb.OleDbDataAdapter()
    Public dsG1 As New DataSet()

    Public daG2 As New OleDb.OleDbDataAdapter()
    Public dsG2 As New DataSet()

    Public daG3 As New OleDb.OleDbDataAdapter()
    Public dsG3 As New DataSet()

    Public daG4 As New OleDb.OleDbDataAdapter()
    Public dsG4 As New DataSet()

    Public daH As New OleDb.OleDbDataAdapter()
    Public dsH As New DataSet()

    Public daL As New OleDb.OleDbDataAdapter()
    Public dsL As New DataSet()

#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components stays Nothing when the designer adds no container-owned components; when
        ' disposing is False (finalizer path), managed components are left alone.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
