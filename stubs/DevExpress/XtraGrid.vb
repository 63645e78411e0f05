' Stand-in for DevExpress.XtraGrid (GridControl, GridView, GridColumn) over a WinForms DataGridView,
' and for the bit of DevExpress.XtraPrinting its print preview hands to PrintInitialize.
' Only the members the program uses.

Namespace DevExpress.XtraPrinting

    Public Interface IPrintingSystem
    End Interface

    Public Class XtraPageSettingsBase
        Public Property Landscape As Boolean
    End Class

    ''' <summary>The page setup a PrintInitialize handler fills in before the preview is made.</summary>
    Public Class PrintingSystemBase
        Implements IPrintingSystem

        Public ReadOnly Property PageSettings As New XtraPageSettingsBase
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Columns

    Public Class GridColumn
        Inherits System.ComponentModel.Component

        Public Property Name As String
        Public Property FieldName As String
        Public Property Caption As String
        ''' <summary>
        ''' Visible and VisibleIndex are independent here, and both are read only when columns are
        ''' rebuilt; in DevExpress they are linked, so VisibleIndex -1 means hidden and setting
        ''' Visible to True gives the column a VisibleIndex.
        ''' </summary>
        Public Property Visible As Boolean
        Public Property VisibleIndex As Integer = -1
        Public Property Width As Integer
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.Base

    Public Class PrintInitializeEventArgs
        Inherits EventArgs

        Public Sub New(ByVal printingSystem As DevExpress.XtraPrinting.PrintingSystemBase)
            Me.PrintingSystem = printingSystem
        End Sub

        Public ReadOnly Property PrintingSystem As DevExpress.XtraPrinting.PrintingSystemBase
    End Class

    Public Delegate Sub PrintInitializeEventHandler(ByVal sender As Object, ByVal e As PrintInitializeEventArgs)

    Public Class BaseView
        Inherits System.ComponentModel.Component
        Implements System.ComponentModel.ISupportInitialize

        Public Property Name As String
        Public Property GridControl As DevExpress.XtraGrid.GridControl

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.Grid

    Public Enum GridBestFitMode
        [Default]
        Full
    End Enum

    Public Class GridOptionsBehavior
        Public Property Editable As Boolean = True
    End Class

    Public Class GridOptionsFind
        ''' <summary>
        ''' AlwaysVisible and the other find options are only stored, so no find panel is shown; in
        ''' DevExpress, AlwaysVisible keeps the find panel open above the rows.
        ''' </summary>
        Public Property AlwaysVisible As Boolean
        Public Property FindMode As DevExpress.XtraEditors.FindMode
        Public Property FindNullPrompt As String
    End Class

    Public Class GridOptionsSelection
        Public Property MultiSelect As Boolean
    End Class

    Public Class GridOptionsView
        Public Property BestFitMode As GridBestFitMode
    End Class

    Public Class RowStyleEventArgs
        Inherits EventArgs

        Public Sub New(ByVal rowHandle As Integer)
            Me.RowHandle = rowHandle
        End Sub

        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject
        ''' <summary>
        ''' HighPriority is never read, and only BackColor and ForeColor of Appearance are used; in
        ''' DevExpress, setting it lets the row's appearance override the focused and selected row
        ''' appearances.
        ''' </summary>
        Public Property HighPriority As Boolean
    End Class

    Public Delegate Sub RowStyleEventHandler(ByVal sender As Object, ByVal e As RowStyleEventArgs)

    ''' <summary>
    ''' The rows of the grid. A row handle is the row's position in the grid as shown (0 is the
    ''' top row); GetRow gives its DataRowView. There are no group rows.
    ''' </summary>
    Public Class GridView
        Inherits DevExpress.XtraGrid.Views.Base.BaseView

        Public Event PrintInitialize As DevExpress.XtraGrid.Views.Base.PrintInitializeEventHandler
        Public Event RowStyle As RowStyleEventHandler

        Public ReadOnly Property Columns As New List(Of DevExpress.XtraGrid.Columns.GridColumn)
        Public ReadOnly Property OptionsBehavior As New GridOptionsBehavior
        Public ReadOnly Property OptionsFind As New GridOptionsFind
        Public ReadOnly Property OptionsSelection As New GridOptionsSelection
        Public ReadOnly Property OptionsView As New GridOptionsView

        Private ReadOnly Property Righe As DataGridViewRowCollection
            Get
                Return GridControl.Griglia.Rows
            End Get
        End Property

        ''' <summary>The handles of the selected rows, top to bottom.</summary>
        Public Function GetSelectedRows() As Integer()
            Dim scelte As New List(Of Integer)
            For Each r As DataGridViewRow In GridControl.Griglia.SelectedRows
                scelte.Add(r.Index)
            Next
            ' As in the original, rows that reach an empty grid focus, and so select, the top one.
            If scelte.Count = 0 AndAlso GridControl.Griglia.CurrentRow Is Nothing AndAlso Righe.Count > 0 Then scelte.Add(0)
            scelte.Sort()
            Return scelte.ToArray()
        End Function

        Public Function GetRow(ByVal rowHandle As Integer) As Object
            If Not IsDataRow(rowHandle) Then Return Nothing
            Return Righe(rowHandle).DataBoundItem
        End Function

        Public Function GetRowCellValue(ByVal rowHandle As Integer, ByVal fieldName As String) As Object
            Dim riga = TryCast(GetRow(rowHandle), System.Data.DataRowView)
            Return If(riga Is Nothing, Nothing, riga(fieldName))
        End Function

        Public Function IsDataRow(ByVal rowHandle As Integer) As Boolean
            Return rowHandle >= 0 AndAlso rowHandle < Righe.Count
        End Function

        ''' <summary>
        ''' Rows are never grouped here, so this is always False and ExpandAllGroups below does
        ''' nothing; in DevExpress, group rows have negative handles, and for those this gives True.
        ''' </summary>
        Public Function IsGroupRow(ByVal rowHandle As Integer) As Boolean
            Return False
        End Function

        Public Sub SelectAll()
            GridControl.Griglia.SelectAll()
        End Sub

        Public Sub ExpandAllGroups()
        End Sub

        Public Sub BestFitColumns()
            GridControl.Griglia.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.AllCells)
        End Sub

        Friend Sub AvviaStampa(ByVal ps As DevExpress.XtraPrinting.PrintingSystemBase)
            RaiseEvent PrintInitialize(Me, New DevExpress.XtraGrid.Views.Base.PrintInitializeEventArgs(ps))
        End Sub

        Friend Function StileRiga(ByVal rowHandle As Integer) As DevExpress.Utils.AppearanceObject
            Dim e As New RowStyleEventArgs(rowHandle)
            RaiseEvent RowStyle(Me, e)
            Return e.Appearance
        End Function
    End Class

End Namespace

Namespace DevExpress.XtraGrid

    ''' <summary>
    ''' A read-only grid bound to DataSource/DataMember. It shows only the main view's columns with
    ''' Visible = True, in VisibleIndex order; a double click on it raises DoubleClick with the
    ''' GridControl as sender, once the grid's own mouse handling is over (a handler may close and
    ''' dispose the form); the view's RowStyle colours each row as it is drawn.
    ''' </summary>
    Public Class GridControl
        Inherits Panel
        Implements System.ComponentModel.ISupportInitialize

        Friend ReadOnly Griglia As New DataGridView With {
            .Dock = DockStyle.Fill, .AutoGenerateColumns = False, .ReadOnly = True,
            .AllowUserToAddRows = False, .AllowUserToDeleteRows = False,
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect}
        Private mVista As DevExpress.XtraGrid.Views.Base.BaseView

        Public Sub New()
            Controls.Add(Griglia)
            AddHandler Griglia.DoubleClick, Sub() BeginInvoke(New Action(Sub() OnDoubleClick(EventArgs.Empty)))
            AddHandler Griglia.CellFormatting, AddressOf ColoraRiga
        End Sub

        Public ReadOnly Property ViewCollection As New List(Of DevExpress.XtraGrid.Views.Base.BaseView)

        Public Property MainView As DevExpress.XtraGrid.Views.Base.BaseView
            Get
                Return mVista
            End Get
            Set(ByVal value As DevExpress.XtraGrid.Views.Base.BaseView)
                mVista = value
                If value IsNot Nothing Then value.GridControl = Me
            End Set
        End Property

        Public Property DataSource As Object
            Get
                Return Griglia.DataSource
            End Get
            Set(ByVal value As Object)
                Griglia.DataSource = value
                AggiornaColonne()
            End Set
        End Property

        Public Property DataMember As String
            Get
                Return Griglia.DataMember
            End Get
            Set(ByVal value As String)
                Griglia.DataMember = value
                AggiornaColonne()
            End Set
        End Property

        Protected Overrides Sub OnContextMenuStripChanged(ByVal e As EventArgs)
            MyBase.OnContextMenuStripChanged(e)
            Griglia.ContextMenuStrip = ContextMenuStrip
        End Sub

        Private Sub AggiornaColonne()
            Griglia.Columns.Clear()
            Dim vista = TryCast(mVista, DevExpress.XtraGrid.Views.Grid.GridView)
            If vista Is Nothing Then Exit Sub
            Griglia.ReadOnly = Not vista.OptionsBehavior.Editable
            Griglia.MultiSelect = vista.OptionsSelection.MultiSelect
            Dim tabella As System.Data.DataTable = TryCast(DataSource, System.Data.DataTable)
            Dim ds = TryCast(DataSource, System.Data.DataSet)
            If ds IsNot Nothing AndAlso ds.Tables.Contains(DataMember) Then tabella = ds.Tables(DataMember)

            Dim visibili As New List(Of DevExpress.XtraGrid.Columns.GridColumn)
            For Each c In vista.Columns
                If c.Visible Then visibili.Add(c)
            Next
            visibili.Sort(Function(a, b) a.VisibleIndex.CompareTo(b.VisibleIndex))
            For Each c In visibili
                Dim booleana As Boolean = tabella IsNot Nothing AndAlso tabella.Columns.Contains(c.FieldName) AndAlso tabella.Columns(c.FieldName).DataType Is GetType(Boolean)
                Dim colonna As DataGridViewColumn = If(booleana, CType(New DataGridViewCheckBoxColumn(), DataGridViewColumn), New DataGridViewTextBoxColumn())
                colonna.Name = c.Name
                colonna.DataPropertyName = c.FieldName
                colonna.HeaderText = If(String.IsNullOrEmpty(c.Caption), c.FieldName, c.Caption)
                If c.Width > 0 Then colonna.Width = c.Width
                Griglia.Columns.Add(colonna)
            Next
        End Sub

        Private Sub ColoraRiga(ByVal sender As Object, ByVal e As DataGridViewCellFormattingEventArgs)
            Dim vista = TryCast(mVista, DevExpress.XtraGrid.Views.Grid.GridView)
            If vista Is Nothing OrElse e.RowIndex < 0 Then Exit Sub
            ' RowStyle is raised here once for each cell being formatted, so a handler runs
            ' several times per row on every repaint; DevExpress raises it once for each row as it
            ' paints.
            Dim aspetto = vista.StileRiga(e.RowIndex)
            If Not aspetto.BackColor.IsEmpty Then e.CellStyle.BackColor = aspetto.BackColor
            If Not aspetto.ForeColor.IsEmpty Then e.CellStyle.ForeColor = aspetto.ForeColor
        End Sub

        ''' <summary>
        ''' Raises the view's PrintInitialize with a new PrintingSystemBase, then shows the pages of
        ''' the shown columns and rows (A4, landscape if the handler asks for it) in a window of its
        ''' own, with a button that prints them, and returns at once. The pages are drawn here, not by
        ''' a print preview control, so no printer is needed to see them.
        ''' </summary>
        Public Sub ShowRibbonPrintPreview()
            Dim ps As New DevExpress.XtraPrinting.PrintingSystemBase
            Dim vista = TryCast(mVista, DevExpress.XtraGrid.Views.Grid.GridView)
            If vista IsNot Nothing Then vista.AvviaStampa(ps)
            Dim formato As Size = If(ps.PageSettings.Landscape, New Size(1123, 794), New Size(794, 1123))
            Dim pagine As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .AutoScroll = True, .FlowDirection = FlowDirection.TopDown, .WrapContents = False}
            Dim prossima As Integer = 0
            Do
                Dim pagina As New Bitmap(formato.Width, formato.Height)
                Using g As Graphics = Graphics.FromImage(pagina)
                    g.Clear(Color.White)
                    prossima = StampaPagina(g, New Rectangle(48, 48, formato.Width - 96, formato.Height - 96), prossima)
                End Using
                pagine.Controls.Add(New PictureBox With {.Image = pagina, .SizeMode = PictureBoxSizeMode.AutoSize, .BorderStyle = BorderStyle.FixedSingle})
            Loop While prossima < Griglia.Rows.Count

            Dim stampa As New ToolStripButton("Stampa")
            AddHandler stampa.Click,
                Sub()
                    Dim documento As New System.Drawing.Printing.PrintDocument
                    documento.DefaultPageSettings.Landscape = ps.PageSettings.Landscape
                    Dim riga As Integer = 0
                    AddHandler documento.PrintPage,
                        Sub(s, e)
                            riga = StampaPagina(e.Graphics, e.MarginBounds, riga)
                            e.HasMorePages = riga < Griglia.Rows.Count
                        End Sub
                    Using scelta As New PrintDialog With {.Document = documento}
                        If scelta.ShowDialog() = DialogResult.OK Then documento.Print()
                    End Using
                End Sub
            Dim anteprima As New Form With {.Text = "Anteprima di stampa", .Size = New Size(900, 700), .StartPosition = FormStartPosition.CenterScreen}
            anteprima.Controls.Add(pagine)
            anteprima.Controls.Add(New ToolStrip(stampa))
            anteprima.Show()
        End Sub

        ''' <summary>Draws the column captions and as many rows as fit from the given one; returns the next row.</summary>
        Private Function StampaPagina(ByVal g As Graphics, ByVal area As Rectangle, ByVal prima As Integer) As Integer
            Dim altezza As Single = Griglia.Font.GetHeight(g) + 4
            Dim totale As Integer = 0
            For Each c As DataGridViewColumn In Griglia.Columns
                totale += c.Width
            Next
            Dim y As Single = area.Top
            Dim riga As Integer = prima - 1
            Do
                Dim x As Single = area.Left
                For Each c As DataGridViewColumn In Griglia.Columns
                    Dim larghezza As Single = CSng(area.Width * c.Width / Math.Max(totale, 1))
                    Dim testo As String = c.HeaderText
                    If riga >= prima Then
                        Dim valore As Object = Griglia.Rows(riga).Cells(c.Index).Value
                        testo = If(TypeOf valore Is Boolean, If(CBool(valore), "X", ""), Convert.ToString(valore))
                    End If
                    g.DrawString(testo, Griglia.Font, Brushes.Black, New RectangleF(x, y, larghezza, altezza))
                    x += larghezza
                Next
                y += altezza
                riga = If(riga < prima, prima, riga + 1)
            Loop While riga < Griglia.Rows.Count AndAlso y + altezza <= area.Bottom
            Return riga
        End Function

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
            AggiornaColonne()
        End Sub
    End Class

End Namespace
