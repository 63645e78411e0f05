' Declares a DevExpress ribbon form, marked as designer-managed, together with the controls and
' components it holds: many grid columns, ribbon pages, groups and buttons, status-bar items, two
' Windows Forms timers, file and folder dialogs, a grid context menu and a splash-screen manager.
' Declaring these as Friend WithEvents makes them reachable across the assembly and lets any
' method of the class bind to their events with a Handles clause. A few private fields (a string,
' three Booleans and a Long) hold state the form's methods share.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmModello
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each column field is a DevExpress GridColumn; WithEvents lets a handler bind to it
    ''' declaratively, and because the field is Friend, code elsewhere in the assembly can also
    ''' reach it.
    ''' </summary>
    Friend WithEvents colCODICECOMUNE2025 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCOMUNE2026 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPR2026 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCODICECOMUNE2026 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRCF As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colECF As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colELOCALITA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEINDIRIZZO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colQUADROG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colQUADROH As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDatoAnomalo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colORDINEINTERNO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNMODULIG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNMODULIH As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTIPOINVIO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPROTOCOLLO_SOST_ANN As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colENORESSHUMAKER As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFUSIONECOMUNI2026 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFUSIONECOMUNI2025 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colQUADROL As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNMODULIL As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSTATOESTERO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCHEK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarButtonItemRichiamaD As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageUtilitaEsportazioni As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents stbPanelLeftAna As DevExpress.XtraBars.BarStaticItem
    ''' <summary>
    ''' System.Windows.Forms.Timer raises Tick on the UI thread, so a Tick handler can read or
    ''' change controls without marshalling through Invoke, but a long handler blocks the form while
    ''' it runs.
    ''' </summary>
    Friend WithEvents TimerAutoSalvataggio As System.Windows.Forms.Timer
    Friend WithEvents TimerErroreiClassi As System.Windows.Forms.Timer
    ''' <summary>
    ''' The dialog fields return their choice only after ShowDialog reports OK; reading SelectedPath
    ''' or FileName after a cancel gives whatever value was there before.
    ''' </summary>
    Friend WithEvents FolderBrowserDialogCartellaSingoliFile As FolderBrowserDialog
    Friend WithEvents OpenFileDialog As OpenFileDialog
    Friend WithEvents ContextMenuStripGriglia As ContextMenuStrip
    Friend WithEvents ToolStripMenuItemNuovoRigo As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemModificaRigo As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemEliminaRigo As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents colID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCodiceAz As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colECODICESTATO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPROTOCOLLO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents stbPanelLeftTipo As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents colFLAGCONFERMA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colELUOGOATTINENZA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEFRONTALIERE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarButtonItemSelectAll As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItemExportCSV_G As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemSelectAll2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup5 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents FolderBrowserDialogFileCSV As FolderBrowserDialog
    Friend WithEvents BarButtonItemExportCSV_H As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemExportCSV_L As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup6 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    ''' <summary>
    ''' A SplashScreenManager shows its wait form on its own thread, so updates to that form go
    ''' through the manager rather than by touching its controls directly.
    ''' </summary>
    Friend WithEvents SplashScreenManagerAttesa As DevExpress.XtraSplashScreen.SplashScreenManager

    ''' <summary>
    ''' Starts as Nothing until assigned, so a comparison or string call on it before assignment
    ''' must allow for that.
    ''' </summary>
    Private TipoModello As String

    ''' <summary>
    ''' In VB a single As clause applies to every name in the list, so all three are Boolean and
    ''' start as False.
    ''' </summary>
    Private QH, QG, QL As Boolean
    ''' <summary>
    ''' A 64-bit integer that starts at 0.
    ''' </summary>
    Private NPROG As Long
End Class
