' Stand-in for the DevExpress WinForms editors (TextEdit with its masks, MemoEdit, CheckEdit,
' SimpleButton, GroupControl) and the scheduler's ResourcesComboBoxControl used as a plain
' value/description combo: System.Windows.Forms controls underneath, only the members the program uses.

Namespace DevExpress.XtraEditors

    Public Enum FindMode
        [Default]
        Always
    End Enum

    ''' <summary>
    ''' A text box whose Text is formatted by its mask, as the program reads it: a numeric mask gives
    ''' the number in the mask's .NET format ("n" gives "1.234,50"), a simple mask gives the full mask
    ''' text with its literals and placeholders ("__/__/____" when empty and focused, "" when empty and not).
    ''' </summary>
    Public Class TextEdit
        Inherits TextBox

        Public Event EditValueChanged As EventHandler

        Public Sub New()
            Properties = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit(Me)
        End Sub

        <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
        Public ReadOnly Property Properties As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit

        Public Shadows Property Text As String
            Get
                Dim Testo As String = Properties.Formatta(MyBase.Text)
                ' As the original's display text, an empty simple mask shows nothing while the editor is not focused.
                If Not Focused AndAlso Not Properties.UseMaskAsDisplayFormat AndAlso Testo = Properties.Formatta("") AndAlso Testo <> Properties.Formatta("0") Then Return ""
                Return Testo
            End Get
            Set(ByVal value As String)
                MyBase.Text = Properties.Formatta(value)
            End Set
        End Property

        ''' <summary>
        ''' EditValue here is always the formatted string that Text gives, whatever is assigned; in
        ''' DevExpress, EditValue keeps the value itself, so with a numeric mask it holds a number
        ''' and only Text gives the display form.
        ''' </summary>
        Public Property EditValue As Object
            Get
                Return Text
            End Get
            Set(ByVal value As Object)
                Text = If(value Is Nothing OrElse IsDBNull(value), "", CStr(value))
            End Set
        End Property

        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            ' The designer sets EditValue before the mask: show the text in the mask's format.
            Mostra()
            If Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far Then TextAlign = HorizontalAlignment.Right
            If Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center Then TextAlign = HorizontalAlignment.Center
        End Sub

        Protected Overrides Sub OnEnter(ByVal e As EventArgs)
            ' An empty simple mask is cleared for typing; anything else is selected to be overwritten.
            If Properties.Formatta("") = MyBase.Text AndAlso Properties.Formatta("") <> Properties.Formatta("0") Then MyBase.Text = ""
            SelectAll()
            MyBase.OnEnter(e)
        End Sub

        Protected Overrides Sub OnLeave(ByVal e As EventArgs)
            Mostra()
            MyBase.OnLeave(e)
        End Sub

        Private Sub Mostra()
            If MyBase.Text <> Text Then MyBase.Text = Text
        End Sub

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            MyBase.OnTextChanged(e)
            RaiseEvent EditValueChanged(Me, e)
        End Sub
    End Class

    Public Class MemoEdit
        Inherits TextEdit

        Public Sub New()
            Multiline = True
            AcceptsReturn = True
            ScrollBars = ScrollBars.Vertical
        End Sub

        Public Property MenuManager As Object
    End Class

    Public Class CheckEdit
        Inherits CheckBox

        Public Sub New()
            Properties = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit(Me)
        End Sub

        <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
        Public ReadOnly Property Properties As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit

        Public Property EditValue As Object
            Get
                Return Checked
            End Get
            Set(ByVal value As Object)
                Checked = Not (value Is Nothing OrElse IsDBNull(value)) AndAlso CBool(value)
            End Set
        End Property
    End Class

    Public Class SimpleButton
        Inherits Button

        ''' <summary>
        ''' ImageOptions is only held, and this Button never reads it, so no image appears; the
        ''' DevExpress SimpleButton draws the image set there.
        ''' </summary>
        Public ReadOnly Property ImageOptions As New DevExpress.Utils.ImageOptions
    End Class

    Public Class GroupControl
        Inherits GroupBox
        Implements System.ComponentModel.ISupportInitialize

        ''' <summary>
        ''' GroupStyle is stored but does not change how the GroupBox is drawn; in DevExpress it
        ''' sets the look of the group's caption.
        ''' </summary>
        Public Property GroupStyle As DevExpress.Utils.GroupStyle

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Mask

    Public Enum MaskType
        None
        Numeric
        Simple
    End Enum

End Namespace

Namespace DevExpress.XtraEditors.Controls

    Public Enum ButtonPredefines
        Combo
        Ellipsis
        Down
    End Enum

    Public Class EditorButton
        Public Sub New(ByVal kind As ButtonPredefines)
            Me.Kind = kind
        End Sub

        Public ReadOnly Property Kind As ButtonPredefines
    End Class

    ''' <summary>An entry of a combo: the text shown and the value behind it.</summary>
    Public Class ImageComboBoxItem
        Public Sub New(ByVal description As String, ByVal value As Object)
            Me.Description = If(description, "")
            Me.Value = value
        End Sub

        Public ReadOnly Property Description As String
        Public ReadOnly Property Value As Object

        Public Overrides Function ToString() As String
            Return Description
        End Function
    End Class

    Public Class ImageComboBoxItemCollection
        Private ReadOnly mCombo As DevExpress.XtraScheduler.UI.ResourcesComboBoxControl

        Friend Sub New(ByVal combo As DevExpress.XtraScheduler.UI.ResourcesComboBoxControl)
            mCombo = combo
        End Sub

        ''' <summary>
        ''' imageIndex is ignored, and the combo shows text only; in DevExpress the item is drawn
        ''' with the image at that index from the editor's image list.
        ''' </summary>
        Public Function Add(ByVal description As String, ByVal value As Object, ByVal imageIndex As Integer) As Integer
            Return mCombo.AggiungiVoce(New ImageComboBoxItem(description, value))
        End Function

        Public Sub Clear()
            mCombo.SvuotaVoci()
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Repository

    Public Class RepositoryItem
        Implements System.ComponentModel.ISupportInitialize

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class RepositoryItemTextEdit
        Inherits RepositoryItem

        Private ReadOnly mEditor As TextBox

        Friend Sub New(ByVal editor As TextBox)
            mEditor = editor
        End Sub

        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property MaskSettings As New DevExpress.Data.Mask.Internal.MaskSettings(Of DevExpress.XtraEditors.Mask.MaskType)
        Public Property UseMaskAsDisplayFormat As Boolean
        ''' <summary>
        ''' NullText and NullValuePrompt are stored but never read, so an empty editor shows nothing
        ''' or its mask; in DevExpress both are shown in place of a null EditValue, the prompt as a
        ''' dimmed hint.
        ''' </summary>
        Public Property NullText As String
        Public Property NullValuePrompt As String

        Public Property MaxLength As Integer
            Get
                Return mEditor.MaxLength
            End Get
            Set(ByVal value As Integer)
                mEditor.MaxLength = value
            End Set
        End Property

        Public Property CharacterCasing As CharacterCasing
            Get
                Return mEditor.CharacterCasing
            End Get
            Set(ByVal value As CharacterCasing)
                mEditor.CharacterCasing = value
            End Set
        End Property

        ''' <summary>The text in the mask's format; with no mask, the text as it is.</summary>
        Friend Function Formatta(ByVal testo As String) As String
            If testo Is Nothing Then testo = ""
            Dim maschera As String = CStr(MaskSettings.Valore("mask"))
            If maschera Is Nothing Then Return testo

            If Equals(MaskSettings.Valore("MaskManagerType"), GetType(DevExpress.Data.Mask.NumericMaskManager)) Then
                If Trim(testo) = "" Then testo = "0"
                If Not IsNumeric(testo) Then Return testo
                If maschera.StartsWith("d", StringComparison.OrdinalIgnoreCase) Then Return CLng(CDec(testo)).ToString(maschera)
                Return CDec(testo).ToString(maschera)
            End If

            ' Simple mask: 0 and 9 take a digit, any other character is a literal.
            If testo.Length = maschera.Length Then
                Dim giaFormattato As Boolean = True
                For i As Integer = 0 To maschera.Length - 1
                    If maschera(i) <> "0"c AndAlso maschera(i) <> "9"c AndAlso testo(i) <> maschera(i) Then giaFormattato = False
                Next
                If giaFormattato Then Return testo
            End If
            Dim segnaposto As String = If(MaskSettings.Valore("placeholder") Is Nothing, "_", CStr(MaskSettings.Valore("placeholder")))
            Dim cifre As New System.Text.StringBuilder
            For Each c As Char In testo
                If Char.IsDigit(c) Then cifre.Append(c)
            Next
            Dim risultato As New System.Text.StringBuilder
            Dim k As Integer = 0
            For Each m As Char In maschera
                If m = "0"c OrElse m = "9"c Then
                    risultato.Append(If(k < cifre.Length, cifre(k).ToString(), segnaposto))
                    k += 1
                Else
                    risultato.Append(m)
                End If
            Next
            Return risultato.ToString()
        End Function
    End Class

    Public Class RepositoryItemCheckEdit
        Inherits RepositoryItem

        Private ReadOnly mEditor As CheckBox

        Friend Sub New(ByVal editor As CheckBox)
            mEditor = editor
        End Sub

        ''' <summary>The caption is the check box's Text.</summary>
        Public Property Caption As String
            Get
                Return mEditor.Text
            End Get
            Set(ByVal value As String)
                mEditor.Text = value
            End Set
        End Property
    End Class

End Namespace

Namespace DevExpress.XtraScheduler.UI

    Public Class RepositoryItemResourcesComboBox
        Inherits DevExpress.XtraEditors.Repository.RepositoryItem

        Friend Sub New(ByVal combo As ResourcesComboBoxControl)
            Items = New DevExpress.XtraEditors.Controls.ImageComboBoxItemCollection(combo)
        End Sub

        ''' <summary>
        ''' Buttons are only kept in the list, and the combo shows its one standard drop-down arrow;
        ''' DevExpress draws each listed button, such as an ellipsis.
        ''' </summary>
        Public ReadOnly Property Buttons As New List(Of DevExpress.XtraEditors.Controls.EditorButton)
        Public ReadOnly Property Items As DevExpress.XtraEditors.Controls.ImageComboBoxItemCollection
    End Class

    ''' <summary>
    ''' A drop-down list of value/description items. EditValue is the chosen item's value (Nothing
    ''' when none), Text its description. As with the original, EditValue is what counts: a value
    ''' set with no matching item is kept, and the item is chosen as soon as one with that value is added.
    ''' </summary>
    Public Class ResourcesComboBoxControl
        Inherits ComboBox

        Private mValoreLibero As Object

        Public Sub New()
            DropDownStyle = ComboBoxStyle.DropDownList
            Properties = New RepositoryItemResourcesComboBox(Me)
        End Sub

        <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
        Public ReadOnly Property Properties As RepositoryItemResourcesComboBox

        Public Property EditValue As Object
            Get
                Dim voce = TryCast(SelectedItem, DevExpress.XtraEditors.Controls.ImageComboBoxItem)
                Return If(voce Is Nothing, mValoreLibero, voce.Value)
            End Get
            Set(ByVal value As Object)
                Seleziona(value, False)
            End Set
        End Property

        ''' <summary>The chosen item's description; setting it chooses the item with that description, or else with that value.</summary>
        Public Shadows Property Text As String
            Get
                Dim voce = TryCast(SelectedItem, DevExpress.XtraEditors.Controls.ImageComboBoxItem)
                If voce IsNot Nothing Then Return voce.Description
                Return Convert.ToString(mValoreLibero)
            End Get
            Set(ByVal value As String)
                Seleziona(value, True)
            End Set
        End Property

        Public Overrides Property SelectedIndex As Integer
            Get
                Return MyBase.SelectedIndex
            End Get
            Set(ByVal value As Integer)
                mValoreLibero = Nothing
                MyBase.SelectedIndex = value
            End Set
        End Property

        Private Sub Seleziona(ByVal valore As Object, ByVal ancheDescrizione As Boolean)
            Dim indice As Integer = -1
            If valore IsNot Nothing AndAlso Not IsDBNull(valore) Then
                If ancheDescrizione Then indice = Trova(valore, True)
                If indice < 0 Then indice = Trova(valore, False)
            End If
            SelectedIndex = indice
            If indice < 0 AndAlso Not IsDBNull(valore) Then mValoreLibero = valore
        End Sub

        Private Function Trova(ByVal valore As Object, ByVal perDescrizione As Boolean) As Integer
            Dim cercato As String = Convert.ToString(valore)
            For i As Integer = 0 To Items.Count - 1
                Dim voce = CType(Items(i), DevExpress.XtraEditors.Controls.ImageComboBoxItem)
                If Convert.ToString(If(perDescrizione, voce.Description, voce.Value)) = cercato Then Return i
            Next
            Return -1
        End Function

        Friend Function AggiungiVoce(ByVal voce As DevExpress.XtraEditors.Controls.ImageComboBoxItem) As Integer
            Dim indice As Integer = Items.Add(voce)
            If SelectedIndex < 0 AndAlso mValoreLibero IsNot Nothing AndAlso Convert.ToString(voce.Value) = Convert.ToString(mValoreLibero) Then
                SelectedIndex = indice
            End If
            Return indice
        End Function

        Friend Sub SvuotaVoci()
            Dim valore As Object = EditValue
            Items.Clear()
            mValoreLibero = valore
        End Sub
    End Class

End Namespace
