' Stand-in for DevExpress.Utils (enums, appearance and image options) and DevExpress.Data.Mask
' (the mask settings the text editors' designers write): only the members the program uses.

Namespace DevExpress.Utils

    Public Enum HorzAlignment
        [Default]
        Near
        Center
        Far
    End Enum

    Public Enum DefaultBoolean
        [True]
        [False]
        [Default]
    End Enum

    Public Enum GroupStyle
        [Default]
        Title
        Light
    End Enum

    Public Class AppearanceOptions
        Public Property UseBackColor As Boolean
        Public Property UseForeColor As Boolean
        Public Property UseFont As Boolean
        Public Property UseTextOptions As Boolean
    End Class

    Public Class TextOptions
        Public Property HAlignment As HorzAlignment
    End Class

    ''' <summary>Colours, font and alignment of a part of a control.</summary>
    Public Class AppearanceObject
        Public Property BackColor As Color
        Public Property ForeColor As Color
        Public Property Font As Font
        Public ReadOnly Property Options As New AppearanceOptions
        Public ReadOnly Property TextOptions As New TextOptions
    End Class

    Public Class ImageOptions
        Public Property Image As System.Drawing.Image
        Public Property SvgImage As DevExpress.Utils.Svg.SvgImage
    End Class

    ''' <summary>A list that hands every added item to its owner (pages, groups, tab pages).</summary>
    Public Class NotifyingCollection(Of T)
        Inherits System.Collections.ObjectModel.Collection(Of T)

        Private ReadOnly mAggiunto As Action(Of T)

        Friend Sub New(ByVal aggiunto As Action(Of T))
            mAggiunto = aggiunto
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As T)
            MyBase.InsertItem(index, item)
            mAggiunto(item)
        End Sub

        Public Sub AddRange(ByVal items As T())
            For Each i In items
                Add(i)
            Next
        End Sub
    End Class

End Namespace

Namespace DevExpress.Data.Mask

    Public Class NumericMaskManager
        Public Enum ValueAfterDelete
            ZeroThenNull
            Zero
            Null
            NewValue
            AsNullValue
            Sign
            ContextDependent
        End Enum
    End Class

    Public Class SimpleMaskManager
    End Class

End Namespace

Namespace DevExpress.Data.Mask.Internal

    ''' <summary>The key/value settings of an editor's mask (MaskManagerType, mask, placeholder ...).</summary>
    Public Class MaskSettings(Of T)
        Private ReadOnly mValori As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)

        Public Sub [Set](ByVal name As String, ByVal value As Object)
            mValori(name) = value
        End Sub

        Friend Function Valore(ByVal name As String) As Object
            Dim v As Object = Nothing
            mValori.TryGetValue(name, v)
            Return v
        End Function
    End Class

End Namespace
