' Stand-in for DevExpress.XtraTab (XtraTabControl, XtraTabPage) over the WinForms TabControl:
' only the members the program uses.

Namespace DevExpress.XtraTab

    Public Class PageAppearance
        Public ReadOnly Property Header As New DevExpress.Utils.AppearanceObject
    End Class

    Public Class XtraTabPage
        Inherits TabPage

        Private mAbilitata As Boolean = True

        ''' <summary>A disabled page cannot be chosen and its content is disabled.</summary>
        Public Property PageEnabled As Boolean
            Get
                Return mAbilitata
            End Get
            Set(ByVal value As Boolean)
                mAbilitata = value
                Enabled = value
            End Set
        End Property
    End Class

    Public Class XtraTabControl
        Inherits TabControl
        Implements System.ComponentModel.ISupportInitialize

        ' The designer chooses the page before adding the pages: the choice waits for the page.
        Private mInAttesa As XtraTabPage

        ''' <summary>
        ''' The header appearance is kept but never applied to drawing here, unlike in DevExpress.
        ''' </summary>
        Public ReadOnly Property AppearancePage As New PageAppearance
        ''' <summary>
        ''' ShowTabHeader is only stored in this stub, so the WinForms TabControl still draws its
        ''' headers; in DevExpress a False value hides them.
        ''' </summary>
        Public Property ShowTabHeader As DevExpress.Utils.DefaultBoolean

        Public Shadows Property MultiLine As DevExpress.Utils.DefaultBoolean
            Get
                Return If(MyBase.Multiline, DevExpress.Utils.DefaultBoolean.True, DevExpress.Utils.DefaultBoolean.False)
            End Get
            Set(ByVal value As DevExpress.Utils.DefaultBoolean)
                MyBase.Multiline = (value <> DevExpress.Utils.DefaultBoolean.False)
            End Set
        End Property

        Public Property SelectedTabPage As XtraTabPage
            Get
                Return If(TryCast(SelectedTab, XtraTabPage), mInAttesa)
            End Get
            Set(ByVal value As XtraTabPage)
                If value IsNot Nothing AndAlso TabPages.Contains(value) Then
                    mInAttesa = Nothing
                    If value.PageEnabled Then SelectedTab = value
                Else
                    mInAttesa = value
                End If
            End Set
        End Property

        Protected Overrides Sub OnControlAdded(ByVal e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            If e.Control Is mInAttesa Then SelectedTabPage = mInAttesa
        End Sub

        Protected Overrides Sub OnSelecting(ByVal e As TabControlCancelEventArgs)
            Dim pagina = TryCast(e.TabPage, XtraTabPage)
            If pagina IsNot Nothing AndAlso Not pagina.PageEnabled Then e.Cancel = True
            MyBase.OnSelecting(e)
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
